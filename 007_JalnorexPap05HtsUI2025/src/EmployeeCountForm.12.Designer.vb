Partial Class frmHtsC06x04x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblToshimaku
        '
        Me.lblToshimaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshimaku.Location = New System.Drawing.Point(31, 755)
        Me.lblToshimaku.Name = "lblToshimaku"
        Me.lblToshimaku.Size = New System.Drawing.Size(58, 15)
        Me.lblToshimaku.TabIndex = 106
        Me.lblToshimaku.Text = "豊 島 区"
        '
        'lblSuginamiku
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblSuginamiku.Appearance = Appearance31
        Me.lblSuginamiku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSuginamiku.Location = New System.Drawing.Point(31, 717)
        Me.lblSuginamiku.Name = "lblSuginamiku"
        Me.lblSuginamiku.Size = New System.Drawing.Size(58, 15)
        Me.lblSuginamiku.TabIndex = 105
        Me.lblSuginamiku.Text = "杉 並 区"
        '
        'lblShibuyaku
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShibuyaku.Appearance = Appearance32
        Me.lblShibuyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShibuyaku.Location = New System.Drawing.Point(31, 641)
        Me.lblShibuyaku.Name = "lblShibuyaku"
        Me.lblShibuyaku.Size = New System.Drawing.Size(58, 15)
        Me.lblShibuyaku.TabIndex = 104
        Me.lblShibuyaku.Text = "渋 谷 区"
        '
        'lblSetagayaku
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblSetagayaku.Appearance = Appearance33
        Me.lblSetagayaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSetagayaku.Location = New System.Drawing.Point(31, 603)
        Me.lblSetagayaku.Name = "lblSetagayaku"
        Me.lblSetagayaku.Size = New System.Drawing.Size(58, 15)
        Me.lblSetagayaku.TabIndex = 103
        Me.lblSetagayaku.Text = "世田谷区"
        '
        'lblOhtaku
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblOhtaku.Appearance = Appearance34
        Me.lblOhtaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOhtaku.Location = New System.Drawing.Point(31, 565)
        Me.lblOhtaku.Name = "lblOhtaku"
        Me.lblOhtaku.Size = New System.Drawing.Size(58, 15)
        Me.lblOhtaku.TabIndex = 102
        Me.lblOhtaku.Text = "大 田 区"
        '
        'lblMeguroku
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblMeguroku.Appearance = Appearance35
        Me.lblMeguroku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeguroku.Location = New System.Drawing.Point(31, 527)
        Me.lblMeguroku.Name = "lblMeguroku"
        Me.lblMeguroku.Size = New System.Drawing.Size(58, 15)
        Me.lblMeguroku.TabIndex = 101
        Me.lblMeguroku.Text = "目 黒 区"
        '
        'lblShinagawaku
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblShinagawaku.Appearance = Appearance36
        Me.lblShinagawaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinagawaku.Location = New System.Drawing.Point(31, 490)
        Me.lblShinagawaku.Name = "lblShinagawaku"
        Me.lblShinagawaku.Size = New System.Drawing.Size(58, 15)
        Me.lblShinagawaku.TabIndex = 100
        Me.lblShinagawaku.Text = "品 川 区"
        '
        'lblKoutoku
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKoutoku.Appearance = Appearance37
        Me.lblKoutoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoutoku.Location = New System.Drawing.Point(31, 451)
        Me.lblKoutoku.Name = "lblKoutoku"
        Me.lblKoutoku.Size = New System.Drawing.Size(58, 15)
        Me.lblKoutoku.TabIndex = 99
        Me.lblKoutoku.Text = "江 東 区"
        '
        'lblSumidaku
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblSumidaku.Appearance = Appearance38
        Me.lblSumidaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSumidaku.Location = New System.Drawing.Point(31, 413)
        Me.lblSumidaku.Name = "lblSumidaku"
        Me.lblSumidaku.Size = New System.Drawing.Size(58, 15)
        Me.lblSumidaku.TabIndex = 98
        Me.lblSumidaku.Text = "墨 田 区"
        '
        'lblTaitoku
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTaitoku.Appearance = Appearance39
        Me.lblTaitoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaitoku.Location = New System.Drawing.Point(31, 375)
        Me.lblTaitoku.Name = "lblTaitoku"
        Me.lblTaitoku.Size = New System.Drawing.Size(58, 15)
        Me.lblTaitoku.TabIndex = 97
        Me.lblTaitoku.Text = "台 東 区"
        '
        'lblBunkyoku
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblBunkyoku.Appearance = Appearance40
        Me.lblBunkyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunkyoku.Location = New System.Drawing.Point(31, 337)
        Me.lblBunkyoku.Name = "lblBunkyoku"
        Me.lblBunkyoku.Size = New System.Drawing.Size(58, 15)
        Me.lblBunkyoku.TabIndex = 96
        Me.lblBunkyoku.Text = "文 京 区"
        '
        'lblShinjukuku
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblShinjukuku.Appearance = Appearance41
        Me.lblShinjukuku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinjukuku.Location = New System.Drawing.Point(31, 299)
        Me.lblShinjukuku.Name = "lblShinjukuku"
        Me.lblShinjukuku.Size = New System.Drawing.Size(58, 15)
        Me.lblShinjukuku.TabIndex = 95
        Me.lblShinjukuku.Text = "新 宿 区"
        '
        'lblMinatoku
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblMinatoku.Appearance = Appearance42
        Me.lblMinatoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinatoku.Location = New System.Drawing.Point(31, 261)
        Me.lblMinatoku.Name = "lblMinatoku"
        Me.lblMinatoku.Size = New System.Drawing.Size(58, 15)
        Me.lblMinatoku.TabIndex = 94
        Me.lblMinatoku.Text = "港　　区"
        '
        'lblChuohku
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblChuohku.Appearance = Appearance43
        Me.lblChuohku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChuohku.Location = New System.Drawing.Point(31, 223)
        Me.lblChuohku.Name = "lblChuohku"
        Me.lblChuohku.Size = New System.Drawing.Size(58, 15)
        Me.lblChuohku.TabIndex = 93
        Me.lblChuohku.Text = "中 央 区"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine52.Location = New System.Drawing.Point(4, 743)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine52.TabIndex = 84
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(23, 173)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 874)
        Me.JalnorexLine10.TabIndex = 9
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(3, 2)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 1078)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'RowNumberLabel22
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.RowNumberLabel22.Appearance = Appearance44
        Me.RowNumberLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel22.Location = New System.Drawing.Point(3, 984)
        Me.RowNumberLabel22.Name = "RowNumberLabel22"
        Me.RowNumberLabel22.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel22.TabIndex = 80
        Me.RowNumberLabel22.Text = "22"
        '
        'RowNumberLabel21
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.RowNumberLabel21.Appearance = Appearance45
        Me.RowNumberLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel21.Location = New System.Drawing.Point(3, 946)
        Me.RowNumberLabel21.Name = "RowNumberLabel21"
        Me.RowNumberLabel21.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel21.TabIndex = 79
        Me.RowNumberLabel21.Text = "21"
        '
        'RowNumberLabel20
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.RowNumberLabel20.Appearance = Appearance46
        Me.RowNumberLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel20.Location = New System.Drawing.Point(3, 907)
        Me.RowNumberLabel20.Name = "RowNumberLabel20"
        Me.RowNumberLabel20.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel20.TabIndex = 78
        Me.RowNumberLabel20.Text = "20"
        '
        'RowNumberLabel19
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.RowNumberLabel19.Appearance = Appearance47
        Me.RowNumberLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel19.Location = New System.Drawing.Point(3, 869)
        Me.RowNumberLabel19.Name = "RowNumberLabel19"
        Me.RowNumberLabel19.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel19.TabIndex = 77
        Me.RowNumberLabel19.Text = "19"
        '
        'RowNumberLabel18
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.RowNumberLabel18.Appearance = Appearance48
        Me.RowNumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel18.Location = New System.Drawing.Point(3, 831)
        Me.RowNumberLabel18.Name = "RowNumberLabel18"
        Me.RowNumberLabel18.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel18.TabIndex = 76
        Me.RowNumberLabel18.Text = "18"
        '
        'RowNumberLabel17
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.RowNumberLabel17.Appearance = Appearance49
        Me.RowNumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel17.Location = New System.Drawing.Point(3, 793)
        Me.RowNumberLabel17.Name = "RowNumberLabel17"
        Me.RowNumberLabel17.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel17.TabIndex = 75
        Me.RowNumberLabel17.Text = "17"
        '
        'RowNumberLabel16
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.RowNumberLabel16.Appearance = Appearance50
        Me.RowNumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel16.Location = New System.Drawing.Point(3, 755)
        Me.RowNumberLabel16.Name = "RowNumberLabel16"
        Me.RowNumberLabel16.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel16.TabIndex = 74
        Me.RowNumberLabel16.Text = "16"
        '
        'RowNumberLabel15
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.RowNumberLabel15.Appearance = Appearance51
        Me.RowNumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel15.Location = New System.Drawing.Point(3, 717)
        Me.RowNumberLabel15.Name = "RowNumberLabel15"
        Me.RowNumberLabel15.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel15.TabIndex = 73
        Me.RowNumberLabel15.Text = "15"
        '
        'RowNumberLabel14
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Middle"
        Me.RowNumberLabel14.Appearance = Appearance52
        Me.RowNumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel14.Location = New System.Drawing.Point(3, 679)
        Me.RowNumberLabel14.Name = "RowNumberLabel14"
        Me.RowNumberLabel14.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel14.TabIndex = 72
        Me.RowNumberLabel14.Text = "14"
        '
        'RowNumberLabel13
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.RowNumberLabel13.Appearance = Appearance53
        Me.RowNumberLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel13.Location = New System.Drawing.Point(3, 642)
        Me.RowNumberLabel13.Name = "RowNumberLabel13"
        Me.RowNumberLabel13.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel13.TabIndex = 71
        Me.RowNumberLabel13.Text = "13"
        '
        'RowNumberLabel12
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.RowNumberLabel12.Appearance = Appearance54
        Me.RowNumberLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel12.Location = New System.Drawing.Point(3, 603)
        Me.RowNumberLabel12.Name = "RowNumberLabel12"
        Me.RowNumberLabel12.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel12.TabIndex = 70
        Me.RowNumberLabel12.Text = "12"
        '
        'RowNumberLabel11
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.RowNumberLabel11.Appearance = Appearance55
        Me.RowNumberLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel11.Location = New System.Drawing.Point(3, 565)
        Me.RowNumberLabel11.Name = "RowNumberLabel11"
        Me.RowNumberLabel11.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel11.TabIndex = 69
        Me.RowNumberLabel11.Text = "11"
        '
        'RowNumberLabel10
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.RowNumberLabel10.Appearance = Appearance56
        Me.RowNumberLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel10.Location = New System.Drawing.Point(3, 527)
        Me.RowNumberLabel10.Name = "RowNumberLabel10"
        Me.RowNumberLabel10.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel10.TabIndex = 68
        Me.RowNumberLabel10.Text = "10"
        '
        'RowNumberLabel9
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.RowNumberLabel9.Appearance = Appearance57
        Me.RowNumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel9.Location = New System.Drawing.Point(4, 490)
        Me.RowNumberLabel9.Name = "RowNumberLabel9"
        Me.RowNumberLabel9.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel9.TabIndex = 67
        Me.RowNumberLabel9.Text = "9"
        '
        'RowNumberLabel8
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.RowNumberLabel8.Appearance = Appearance58
        Me.RowNumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel8.Location = New System.Drawing.Point(4, 451)
        Me.RowNumberLabel8.Name = "RowNumberLabel8"
        Me.RowNumberLabel8.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel8.TabIndex = 66
        Me.RowNumberLabel8.Text = "8"
        '
        'RowNumberLabel7
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.RowNumberLabel7.Appearance = Appearance59
        Me.RowNumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel7.Location = New System.Drawing.Point(4, 413)
        Me.RowNumberLabel7.Name = "RowNumberLabel7"
        Me.RowNumberLabel7.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel7.TabIndex = 65
        Me.RowNumberLabel7.Text = "7"
        '
        'RowNumberLabel6
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.RowNumberLabel6.Appearance = Appearance60
        Me.RowNumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel6.Location = New System.Drawing.Point(4, 375)
        Me.RowNumberLabel6.Name = "RowNumberLabel6"
        Me.RowNumberLabel6.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel6.TabIndex = 64
        Me.RowNumberLabel6.Text = "6"
        '
        'RowNumberLabel5
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.RowNumberLabel5.Appearance = Appearance61
        Me.RowNumberLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel5.Location = New System.Drawing.Point(4, 337)
        Me.RowNumberLabel5.Name = "RowNumberLabel5"
        Me.RowNumberLabel5.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel5.TabIndex = 63
        Me.RowNumberLabel5.Text = "5"
        '
        'RowNumberLabel4
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.RowNumberLabel4.Appearance = Appearance62
        Me.RowNumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel4.Location = New System.Drawing.Point(4, 299)
        Me.RowNumberLabel4.Name = "RowNumberLabel4"
        Me.RowNumberLabel4.Size = New System.Drawing.Size(21, 15)
        Me.RowNumberLabel4.TabIndex = 62
        Me.RowNumberLabel4.Text = "4"
        '
        'RowNumberLabel3
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.RowNumberLabel3.Appearance = Appearance63
        Me.RowNumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumberLabel3.Location = New System.Drawing.Point(4, 261)
        Me.RowNumberLabel3.Name = "RowNumberLabel3"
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
        Me.txtJimushoName03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName03.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName03.TabIndex = 18
        Me.txtJimushoName03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJugyoshaTotal02
        '
        Me.txtJugyoshaTotal02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal02.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJugyoshaTotal02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal02.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal02.Location = New System.Drawing.Point(333, 219)
        Me.txtJugyoshaTotal02.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal02.Name = "txtJugyoshaTotal02"
        Me.txtJugyoshaTotal02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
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
        Me.txtJimushoName02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName02.Size = New System.Drawing.Size(198, 19)
        Me.txtJimushoName02.TabIndex = 14
        Me.txtJimushoName02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtTsuki02
        '
        Me.txtTsuki02.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki02.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTsuki02.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtTsuki02.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki02.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsuki02.Location = New System.Drawing.Point(303, 219)
        Me.txtTsuki02.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsuki02.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsuki02.Name = "txtTsuki02"
        Me.txtTsuki02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTsuki02.Size = New System.Drawing.Size(24, 24)
        Me.txtTsuki02.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsuki02.TabIndex = 16
        Me.txtTsuki02.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTsuki02.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsuki02.Value = Nothing
        '
        'lblTokubetsuAddress
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblTokubetsuAddress.Appearance = Appearance64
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
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblTokubetsuMeisho.Appearance = Appearance65
        Me.lblTokubetsuMeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuMeisho.Location = New System.Drawing.Point(136, 149)
        Me.lblTokubetsuMeisho.Name = "lblTokubetsuMeisho"
        Me.lblTokubetsuMeisho.Size = New System.Drawing.Size(121, 24)
        Me.lblTokubetsuMeisho.TabIndex = 49
        Me.lblTokubetsuMeisho.Text = "名　　　　称　　　　（外　　　箇所）"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(330, 147)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 931)
        Me.JalnorexLine13.TabIndex = 12
        Me.JalnorexLine13.TabStop = False
        '
        'lblTokubetsuTsukisu
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblTokubetsuTsukisu.Appearance = Appearance66
        Me.lblTokubetsuTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuTsukisu.Location = New System.Drawing.Point(300, 152)
        Me.lblTokubetsuTsukisu.Name = "lblTokubetsuTsukisu"
        Me.lblTokubetsuTsukisu.Size = New System.Drawing.Size(32, 18)
        Me.lblTokubetsuTsukisu.TabIndex = 48
        Me.lblTokubetsuTsukisu.Text = "月数"
        '
        'txtJugyoshaTotal01
        '
        Me.txtJugyoshaTotal01.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal01.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJugyoshaTotal01.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal01.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaTotal01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaTotal01.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshaTotal01.Location = New System.Drawing.Point(333, 185)
        Me.txtJugyoshaTotal01.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaTotal01.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaTotal01.Name = "txtJugyoshaTotal01"
        Me.txtJugyoshaTotal01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
