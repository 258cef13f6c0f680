Partial Public Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'lblTokHo72jokojo
        '
        Me.lblTokHo72jokojo.Location = New System.Drawing.Point(7, 704)
        Me.lblTokHo72jokojo.Name = "lblTokHo72jokojo"
        Me.lblTokHo72jokojo.Size = New System.Drawing.Size(258, 16)
        Me.lblTokHo72jokojo.TabIndex = 585
        Me.lblTokHo72jokojo.Text = "法第７２条の２１第１項第２号及び第３号に係る控除"
        '
        'lblNo19
        '
        Me.lblNo19.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNo19.Location = New System.Drawing.Point(269, 740)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(16, 16)
        Me.lblNo19.TabIndex = 482
        Me.lblNo19.Text = "⑲"
        '
        'lblNo18
        '
        Me.lblNo18.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!)
        Me.lblNo18.Location = New System.Drawing.Point(269, 703)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(16, 16)
        Me.lblNo18.TabIndex = 483
        Me.lblNo18.Text = "⑱"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(268, 808)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(20, 121)
        Me.JalnorexLine9.TabIndex = 584
        Me.JalnorexLine9.TabStop = False
        '
        'lblTokHo72jokarikei
        '
        Me.lblTokHo72jokarikei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokHo72jokarikei.Location = New System.Drawing.Point(7, 736)
        Me.lblTokHo72jokarikei.Name = "lblTokHo72jokarikei"
        Me.lblTokHo72jokarikei.Size = New System.Drawing.Size(37, 16)
        Me.lblTokHo72jokarikei.TabIndex = 590
        Me.lblTokHo72jokarikei.Text = "仮計"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(4, 728)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine40.TabIndex = 382
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(4, 688)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(417, 1)
        Me.JalnorexLine39.TabIndex = 381
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(421, 64)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(5, 81)
        Me.JalnorexLine7.TabIndex = 294
        Me.JalnorexLine7.TabStop = False
        '
        'lblNo2
        '
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(269, 117)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(16, 16)
        Me.lblNo2.TabIndex = 508
        Me.lblNo2.Text = "②"
        '
        'lblNo1
        '
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(269, 80)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(16, 16)
        Me.lblNo1.TabIndex = 509
        Me.lblNo1.Text = "①"
        '
        'lblNo12
        '
        Me.lblNo12.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(269, 486)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(16, 16)
        Me.lblNo12.TabIndex = 498
        Me.lblNo12.Text = "⑫"
        '
        'lblNo11
        '
        Me.lblNo11.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(269, 447)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(16, 16)
        Me.lblNo11.TabIndex = 499
        Me.lblNo11.Text = "⑪"
        '
        'lblNo10
        '
        Me.lblNo10.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(269, 408)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(16, 16)
        Me.lblNo10.TabIndex = 500
        Me.lblNo10.Text = "⑩"
        '
        'lblNo9
        '
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(269, 366)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(16, 16)
        Me.lblNo9.TabIndex = 501
        Me.lblNo9.Text = "⑨"
        '
        'lblNo8
        '
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(269, 328)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(16, 16)
        Me.lblNo8.TabIndex = 502
        Me.lblNo8.Text = "⑧"
        '
        'lblNo7
        '
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(269, 286)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(16, 16)
        Me.lblNo7.TabIndex = 503
        Me.lblNo7.Text = "⑦"
        '
        'lblNo6
        '
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(269, 248)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(16, 16)
        Me.lblNo6.TabIndex = 504
        Me.lblNo6.Text = "⑥"
        '
        'lblNo5
        '
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(269, 207)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(16, 16)
        Me.lblNo5.TabIndex = 505
        Me.lblNo5.Text = "⑤"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(3, 472)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine44.TabIndex = 286
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(3, 432)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine45.TabIndex = 287
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.Location = New System.Drawing.Point(4, 392)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine3.TabIndex = 290
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(4, 352)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine47.TabIndex = 289
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(4, 312)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine46.TabIndex = 288
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(4, 272)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine43.TabIndex = 285
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine42.Location = New System.Drawing.Point(4, 232)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine42.TabIndex = 284
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(268, 192)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(20, 322)
        Me.JalnorexLine8.TabIndex = 299
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical_With_Line_Clear
        Me.JalnorexLine22.Location = New System.Drawing.Point(675, 232)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine22.TabIndex = 308
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hidariue_Kakomi
        Me.JalnorexLine32.Location = New System.Drawing.Point(675, 233)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(40, 40)
        Me.JalnorexLine32.TabIndex = 582
        Me.JalnorexLine32.TabStop = False
        '
        'lblForeignJigyoKojoGakuKeisan5
        '
        Me.lblForeignJigyoKojoGakuKeisan5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKeisan5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKeisan5.Location = New System.Drawing.Point(236, 1198)
        Me.lblForeignJigyoKojoGakuKeisan5.Name = "lblForeignJigyoKojoGakuKeisan5"
        Me.lblForeignJigyoKojoGakuKeisan5.Size = New System.Drawing.Size(16, 16)
        Me.lblForeignJigyoKojoGakuKeisan5.TabIndex = 551
        Me.lblForeignJigyoKojoGakuKeisan5.Text = "／"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical_With_Line_Clear
        Me.JalnorexLine54.Location = New System.Drawing.Point(715, 768)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine54.TabIndex = 428
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical_With_Line_Clear
        Me.JalnorexLine20.Location = New System.Drawing.Point(655, 232)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine20.TabIndex = 307
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical
        Me.JalnorexLine48.Location = New System.Drawing.Point(654, 608)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(20, 80)
        Me.JalnorexLine48.TabIndex = 393
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(3, 1214)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine65.TabIndex = 442
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(3, 1294)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine64.TabIndex = 441
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(3, 1173)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine62.TabIndex = 439
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical_With_Line_Clear
        Me.JalnorexLine61.Location = New System.Drawing.Point(268, 1133)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 202)
        Me.JalnorexLine61.TabIndex = 438
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(4, 144)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine2.TabIndex = 281
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(4, 104)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(808, 1)
        Me.JalnorexLine41.TabIndex = 283
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bot_Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(268, 64)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(20, 81)
        Me.JalnorexLine4.TabIndex = 291
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Hidariue_Kakomi
        Me.JalnorexLine74.Location = New System.Drawing.Point(674, 767)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(40, 40)
        Me.JalnorexLine74.TabIndex = 578
        Me.JalnorexLine74.TabStop = False
        '
        'lblForeignAmbunShihonkin2
        '
        Me.lblForeignAmbunShihonkin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignAmbunShihonkin2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignAmbunShihonkin2.Location = New System.Drawing.Point(204, 1157)
        Me.lblForeignAmbunShihonkin2.Name = "lblForeignAmbunShihonkin2"
        Me.lblForeignAmbunShihonkin2.Size = New System.Drawing.Size(72, 16)
        Me.lblForeignAmbunShihonkin2.TabIndex = 575
        Me.lblForeignAmbunShihonkin2.Text = "別表5の2⑭  "
        '
        'lblForeignKojoTotalKeisan3
        '
        Me.lblForeignKojoTotalKeisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignKojoTotalKeisan3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignKojoTotalKeisan3.Location = New System.Drawing.Point(234, 1316)
        Me.lblForeignKojoTotalKeisan3.Name = "lblForeignKojoTotalKeisan3"
        Me.lblForeignKojoTotalKeisan3.Size = New System.Drawing.Size(16, 15)
        Me.lblForeignKojoTotalKeisan3.TabIndex = 555
        Me.lblForeignKojoTotalKeisan3.Text = "＋"
        '
        'lblForeignSashihikiGakeisan3
        '
        Me.lblForeignSashihikiGakeisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignSashihikiGakeisan3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignSashihikiGakeisan3.Location = New System.Drawing.Point(234, 1237)
        Me.lblForeignSashihikiGakeisan3.Name = "lblForeignSashihikiGakeisan3"
        Me.lblForeignSashihikiGakeisan3.Size = New System.Drawing.Size(16, 16)
        Me.lblForeignSashihikiGakeisan3.TabIndex = 552
        Me.lblForeignSashihikiGakeisan3.Text = "－"
        '
        'lblForeignJigyoKojoGakuKeisan4
        '
        Me.lblForeignJigyoKojoGakuKeisan4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignJigyoKojoGakuKeisan4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignJigyoKojoGakuKeisan4.Location = New System.Drawing.Point(207, 1197)
        Me.lblForeignJigyoKojoGakuKeisan4.Name = "lblForeignJigyoKojoGakuKeisan4"
        Me.lblForeignJigyoKojoGakuKeisan4.Size = New System.Drawing.Size(15, 16)
        Me.lblForeignJigyoKojoGakuKeisan4.TabIndex = 550
        Me.lblForeignJigyoKojoGakuKeisan4.Text = "×"
        '
        'lblMaru30no1
        '
        Me.lblMaru30no1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru30no1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblMaru30no1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMaru30no1.Location = New System.Drawing.Point(245, 458)
        Me.lblMaru30no1.Name = "lblMaru30no1"
        Me.lblMaru30no1.Size = New System.Drawing.Size(24, 16)
        Me.lblMaru30no1.TabIndex = 545
        Me.lblMaru30no1.TabStop = False
        Me.lblMaru30no1.Text = "○"
        Me.lblMaru30no1.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lbl30Ban
        '
        Me.lbl30Ban.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lbl30Ban.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl30Ban.Location = New System.Drawing.Point(250, 461)
        Me.lbl30Ban.Name = "lbl30Ban"
        Me.lbl30Ban.Size = New System.Drawing.Size(16, 16)
        Me.lbl30Ban.TabIndex = 510
        Me.lbl30Ban.Text = "30"
        '
        'lblNo3
        '
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(656, 79)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(16, 16)
        Me.lblNo3.TabIndex = 507
        Me.lblNo3.Text = "③"
        '
        'lblNo4
        '
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(656, 119)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(16, 16)
        Me.lblNo4.TabIndex = 506
        Me.lblNo4.Text = "④"
        '
        'lblNo13
        '
        Me.lblNo13.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(656, 247)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(16, 16)
        Me.lblNo13.TabIndex = 497
        Me.lblNo13.Text = "⑬"
        '
        'lblNo14
        '
        Me.lblNo14.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(656, 328)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(16, 16)
        Me.lblNo14.TabIndex = 496
        Me.lblNo14.Text = "⑭"
        '
        'lblNo15
        '
        Me.lblNo15.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(656, 368)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(16, 16)
        Me.lblNo15.TabIndex = 495
        Me.lblNo15.Text = "⑮"
        '
        'lblNin4
        '
        Me.lblNin4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNin4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin4.Location = New System.Drawing.Point(791, 1257)
        Me.lblNin4.Name = "lblNin4"
        Me.lblNin4.Size = New System.Drawing.Size(16, 13)
        Me.lblNin4.TabIndex = 477
        Me.lblNin4.Text = "人"
        '
        'lblNin3
        '
        Me.lblNin3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNin3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNin3.Location = New System.Drawing.Point(791, 1137)
        Me.lblNin3.Name = "lblNin3"
        Me.lblNin3.Size = New System.Drawing.Size(16, 13)
        Me.lblNin3.TabIndex = 476
        Me.lblNin3.Text = "人"
        '
        'lblEn7
        '
        Me.lblEn7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblEn7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn7.Location = New System.Drawing.Point(405, 1138)
        Me.lblEn7.Name = "lblEn7"
        Me.lblEn7.Size = New System.Drawing.Size(16, 12)
        Me.lblEn7.TabIndex = 472
        Me.lblEn7.Text = "円"
        '
        'txtForeignKokunaiJigyoKimatsuJugyosha
        '
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Location = New System.Drawing.Point(677, 1309)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Name = "txtForeignKokunaiJigyoKimatsuJugyosha"
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Size = New System.Drawing.Size(133, 21)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.TabIndex = 10
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtForeignKokunaiJigyoKimatsuJugyosha.Value = Nothing
        '
        'txtForeignKokunaiHikazeiJigyoKimatsuJugyosha
        '
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Location = New System.Drawing.Point(677, 1271)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Name = "txtForeignKokunaiHikazeiJigyoKimatsuJugyosha"
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Size = New System.Drawing.Size(133, 21)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.TabIndex = 9
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtForeignKokunaiHikazeiJigyoKimatsuJugyosha.Value = Nothing
        '
        'txtForeignJigyoKimatsuJugyoshaTotal
        '
        Me.txtForeignJigyoKimatsuJugyoshaTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignJigyoKimatsuJugyoshaTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignJigyoKimatsuJugyoshaTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Location = New System.Drawing.Point(677, 1191)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtForeignJigyoKimatsuJugyoshaTotal.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Name = "txtForeignJigyoKimatsuJugyoshaTotal"
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Size = New System.Drawing.Size(133, 21)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.TabIndex = 8
        Me.txtForeignJigyoKimatsuJugyoshaTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtForeignJigyoKimatsuJugyoshaTotal.Value = Nothing
    End Sub

End Class
