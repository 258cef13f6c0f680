Partial Public Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance292 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance293 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance294 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance325 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance296 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance326 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance297 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance298 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance299 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance300 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance329 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance301 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance302 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance303 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance304 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance305 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance333 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKoban13
        '
        Me.lblKoban13.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban13.TabIndex = 0
        Me.lblKoban13.Text = "13"
        '
        'lblKoban12
        '
        Appearance292.TextHAlignAsString = "Center"
        Appearance292.TextVAlignAsString = "Middle"
        Me.lblKoban12.Appearance = Appearance292
        Me.lblKoban12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban12.Location = New System.Drawing.Point(364, 848)
        Me.lblKoban12.Name = "lblKoban12"
        Me.lblKoban12.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban12.TabIndex = 0
        Me.lblKoban12.Text = "12"
        '
        'lblKoban11
        '
        Appearance293.TextHAlignAsString = "Center"
        Appearance293.TextVAlignAsString = "Middle"
        Me.lblKoban11.Appearance = Appearance293
        Me.lblKoban11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban11.Location = New System.Drawing.Point(364, 824)
        Me.lblKoban11.Name = "lblKoban11"
        Me.lblKoban11.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban11.TabIndex = 0
        Me.lblKoban11.Text = "11"
        '
        'lblKoban10
        '
        Appearance294.TextHAlignAsString = "Center"
        Appearance294.TextVAlignAsString = "Middle"
        Me.lblKoban10.Appearance = Appearance294
        Me.lblKoban10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban10.Location = New System.Drawing.Point(364, 800)
        Me.lblKoban10.Name = "lblKoban10"
        Me.lblKoban10.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban10.TabIndex = 0
        Me.lblKoban10.Text = "10"
        '
        'lblKoban9
        '
        Appearance325.TextHAlignAsString = "Center"
        Appearance325.TextVAlignAsString = "Middle"
        Me.lblKoban9.Appearance = Appearance325
        Me.lblKoban9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban9.Location = New System.Drawing.Point(368, 774)
        Me.lblKoban9.Name = "lblKoban9"
        Me.lblKoban9.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban9.TabIndex = 0
        Me.lblKoban9.Text = "9"
        '
        'lblKoban8
        '
        Appearance295.TextHAlignAsString = "Center"
        Appearance295.TextVAlignAsString = "Middle"
        Me.lblKoban8.Appearance = Appearance295
        Me.lblKoban8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban8.Location = New System.Drawing.Point(368, 751)
        Me.lblKoban8.Name = "lblKoban8"
        Me.lblKoban8.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban8.TabIndex = 0
        Me.lblKoban8.Text = "8"
        '
        'lblKoban7
        '
        Appearance296.TextHAlignAsString = "Center"
        Appearance296.TextVAlignAsString = "Middle"
        Me.lblKoban7.Appearance = Appearance296
        Me.lblKoban7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban7.Location = New System.Drawing.Point(368, 727)
        Me.lblKoban7.Name = "lblKoban7"
        Me.lblKoban7.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban7.TabIndex = 0
        Me.lblKoban7.Text = "7"
        '
        'lblKoban6
        '
        Appearance326.TextHAlignAsString = "Center"
        Appearance326.TextVAlignAsString = "Middle"
        Me.lblKoban6.Appearance = Appearance326
        Me.lblKoban6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban6.Location = New System.Drawing.Point(368, 703)
        Me.lblKoban6.Name = "lblKoban6"
        Me.lblKoban6.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban6.TabIndex = 0
        Me.lblKoban6.Text = "6"
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine79.Location = New System.Drawing.Point(2, 914)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine79.TabIndex = 0
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.Location = New System.Drawing.Point(64, 890)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine80.TabIndex = 0
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine81.Location = New System.Drawing.Point(63, 818)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine81.TabIndex = 0
        Me.JalnorexLine81.TabStop = False
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine82.Location = New System.Drawing.Point(64, 842)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine82.TabIndex = 0
        Me.JalnorexLine82.TabStop = False
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine83.Location = New System.Drawing.Point(63, 794)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(747, 1)
        Me.JalnorexLine83.TabIndex = 0
        Me.JalnorexLine83.TabStop = False
        '
        'lblHojinZei1
        '
        Appearance297.TextVAlignAsString = "Middle"
        Me.lblHojinZei1.Appearance = Appearance297
        Me.lblHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei1.Location = New System.Drawing.Point(8, 775)
        Me.lblHojinZei1.Name = "lblHojinZei1"
        Me.lblHojinZei1.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei1.TabIndex = 0
        Me.lblHojinZei1.Text = "還付所得"
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine84.Location = New System.Drawing.Point(64, 866)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine84.TabIndex = 0
        Me.JalnorexLine84.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(64, 770)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine85.TabIndex = 0
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine86.Location = New System.Drawing.Point(64, 746)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine86.TabIndex = 0
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(64, 722)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine87.TabIndex = 0
        Me.JalnorexLine87.TabStop = False
        '
        'lblSashihikiShotokuKingaku
        '
        Appearance298.TextHAlignAsString = "Center"
        Appearance298.TextVAlignAsString = "Middle"
        Me.lblSashihikiShotokuKingaku.Appearance = Appearance298
        Me.lblSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuKingaku.JustifyFull = True
        Me.lblSashihikiShotokuKingaku.Location = New System.Drawing.Point(67, 679)
        Me.lblSashihikiShotokuKingaku.Name = "lblSashihikiShotokuKingaku"
        Me.lblSashihikiShotokuKingaku.Size = New System.Drawing.Size(287, 16)
        Me.lblSashihikiShotokuKingaku.TabIndex = 0
        Me.lblSashihikiShotokuKingaku.Text = "差引所得金額（ 3 － 4 ）"
        '
        'lblKiKurimodoshiKingaku
        '
        Appearance299.TextHAlignAsString = "Center"
        Appearance299.TextVAlignAsString = "Middle"
        Me.lblKiKurimodoshiKingaku.Appearance = Appearance299
        Me.lblKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKurimodoshiKingaku.JustifyFull = True
        Me.lblKiKurimodoshiKingaku.Location = New System.Drawing.Point(67, 655)
        Me.lblKiKurimodoshiKingaku.Name = "lblKiKurimodoshiKingaku"
        Me.lblKiKurimodoshiKingaku.Size = New System.Drawing.Size(287, 16)
        Me.lblKiKurimodoshiKingaku.TabIndex = 0
        Me.lblKiKurimodoshiKingaku.Text = "既に災害損失又は欠損金の繰戻しを行った金額"
        '
        'lblShotokuKingaku
        '
        Appearance300.TextHAlignAsString = "Center"
        Appearance300.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = Appearance300
        Me.lblShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku.JustifyFull = True
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(67, 630)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(287, 16)
        Me.lblShotokuKingaku.TabIndex = 0
        Me.lblShotokuKingaku.Text = "所得金額"
        '
        'lblKoban5
        '
        Appearance328.TextHAlignAsString = "Center"
        Appearance328.TextVAlignAsString = "Middle"
        Me.lblKoban5.Appearance = Appearance328
        Me.lblKoban5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban5.Location = New System.Drawing.Point(368, 679)
        Me.lblKoban5.Name = "lblKoban5"
        Me.lblKoban5.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban5.TabIndex = 0
        Me.lblKoban5.Text = "5"
        '
        'lblKoban4
        '
        Appearance327.TextHAlignAsString = "Center"
        Appearance327.TextVAlignAsString = "Middle"
        Me.lblKoban4.Appearance = Appearance327
        Me.lblKoban4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban4.Location = New System.Drawing.Point(367, 655)
        Me.lblKoban4.Name = "lblKoban4"
        Me.lblKoban4.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban4.TabIndex = 0
        Me.lblKoban4.Text = "4"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine88.Location = New System.Drawing.Point(63, 674)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine88.TabIndex = 0
        Me.JalnorexLine88.TabStop = False
        '
        'lblKoban3
        '
        Appearance329.TextHAlignAsString = "Center"
        Appearance329.TextVAlignAsString = "Middle"
        Me.lblKoban3.Appearance = Appearance329
        Me.lblKoban3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban3.Location = New System.Drawing.Point(368, 630)
        Me.lblKoban3.Name = "lblKoban3"
        Me.lblKoban3.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban3.TabIndex = 0
        Me.lblKoban3.Text = "3"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine89.Location = New System.Drawing.Point(63, 650)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine89.TabIndex = 0
        Me.JalnorexLine89.TabStop = False
        '
        'lblShotoku1
        '
        Appearance301.TextVAlignAsString = "Middle"
        Me.lblShotoku1.Appearance = Appearance301
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(8, 633)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku1.TabIndex = 0
        Me.lblShotoku1.Text = "還付所得"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.Location = New System.Drawing.Point(2, 697)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine90.TabIndex = 0
        Me.JalnorexLine90.TabStop = False
        '
        'lblKesson1
        '
        Appearance302.TextVAlignAsString = "Middle"
        Me.lblKesson1.Appearance = Appearance302
        Me.lblKesson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson1.Location = New System.Drawing.Point(8, 545)
        Me.lblKesson1.Name = "lblKesson1"
        Me.lblKesson1.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson1.TabIndex = 0
        Me.lblKesson1.Text = "災害欠損"
        '
        'lblKoban2
        '
        Appearance312.TextHAlignAsString = "Center"
        Appearance312.TextVAlignAsString = "Middle"
        Me.lblKoban2.Appearance = Appearance312
        Me.lblKoban2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban2.Location = New System.Drawing.Point(368, 589)
        Me.lblKoban2.Name = "lblKoban2"
        Me.lblKoban2.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban2.TabIndex = 0
        Me.lblKoban2.Text = "2"
        '
        'lblKoban1
        '
        Appearance330.TextHAlignAsString = "Center"
        Appearance330.TextVAlignAsString = "Middle"
        Me.lblKoban1.Appearance = Appearance330
        Me.lblKoban1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban1.Location = New System.Drawing.Point(368, 547)
        Me.lblKoban1.Name = "lblKoban1"
        Me.lblKoban1.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban1.TabIndex = 0
        Me.lblKoban1.Text = "1"
        '
        'lblKurimodoshiSaigaiKessonKingaku1
        '
        Appearance303.TextHAlignAsString = "Center"
        Appearance303.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiSaigaiKessonKingaku1.Appearance = Appearance303
        Me.lblKurimodoshiSaigaiKessonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiSaigaiKessonKingaku1.JustifyFull = True
        Me.lblKurimodoshiSaigaiKessonKingaku1.Location = New System.Drawing.Point(67, 580)
        Me.lblKurimodoshiSaigaiKessonKingaku1.Name = "lblKurimodoshiSaigaiKessonKingaku1"
        Me.lblKurimodoshiSaigaiKessonKingaku1.Size = New System.Drawing.Size(287, 15)
        Me.lblKurimodoshiSaigaiKessonKingaku1.TabIndex = 0
        Me.lblKurimodoshiSaigaiKessonKingaku1.Text = "同上のうち還付所得事業年度に"
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(2, 625)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine91.TabIndex = 0
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine92.Location = New System.Drawing.Point(360, 543)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(1, 396)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine93.Location = New System.Drawing.Point(64, 543)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(1, 372)
        Me.JalnorexLine93.TabIndex = 0
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine94.Location = New System.Drawing.Point(63, 566)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(745, 1)
        Me.JalnorexLine94.TabIndex = 0
        Me.JalnorexLine94.TabStop = False
        '
        'lblKingaku
        '
        Appearance304.TextHAlignAsString = "Center"
        Appearance304.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance304
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(640, 513)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(128, 25)
        Me.lblKingaku.TabIndex = 0
        Me.lblKingaku.Text = "※金  額"
        '
        'lblSeikyuGaku
        '
        Appearance305.TextHAlignAsString = "Center"
        Appearance305.TextVAlignAsString = "Middle"
        Me.lblSeikyuGaku.Appearance = Appearance305
        Me.lblSeikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuGaku.JustifyFull = True
        Me.lblSeikyuGaku.Location = New System.Drawing.Point(424, 513)
        Me.lblSeikyuGaku.Name = "lblSeikyuGaku"
        Me.lblSeikyuGaku.Size = New System.Drawing.Size(160, 25)
        Me.lblSeikyuGaku.TabIndex = 0
        Me.lblSeikyuGaku.Text = "請求金額"
        '
        'lblKubun
        '
        Appearance306.TextHAlignAsString = "Center"
        Appearance306.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = Appearance306
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.Location = New System.Drawing.Point(88, 513)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(208, 25)
        Me.lblKubun.TabIndex = 0
        Me.lblKubun.Text = "区分"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine95.Location = New System.Drawing.Point(608, 508)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 455)
        Me.JalnorexLine95.TabIndex = 0
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(2, 542)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine96.TabIndex = 0
        Me.JalnorexLine96.TabStop = False
        '
        'lblKampuJigyoNendoTo
        '
        Appearance331.TextHAlignAsString = "Center"
        Appearance331.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoTo.Appearance = Appearance331
        Me.lblKampuJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoTo.Location = New System.Drawing.Point(634, 433)
        Me.lblKampuJigyoNendoTo.Name = "lblKampuJigyoNendoTo"
        Me.lblKampuJigyoNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoTo.TabIndex = 0
        Me.lblKampuJigyoNendoTo.Text = "至"
        '
        'lblKampuJigyoNendoFrom
        '
        Appearance307.TextHAlignAsString = "Center"
        Appearance307.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoFrom.Appearance = Appearance307
        Me.lblKampuJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoFrom.Location = New System.Drawing.Point(634, 411)
        Me.lblKampuJigyoNendoFrom.Name = "lblKampuJigyoNendoFrom"
        Me.lblKampuJigyoNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoFrom.TabIndex = 0
        Me.lblKampuJigyoNendoFrom.Text = "自"
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine97.Location = New System.Drawing.Point(617, 404)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine97.TabIndex = 0
        Me.JalnorexLine97.TabStop = False
        '
        'lblKampuJigyoNendo1
        '
        Appearance308.TextHAlignAsString = "Center"
        Appearance308.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendo1.Appearance = Appearance308
        Me.lblKampuJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendo1.JustifyFull = True
        Me.lblKampuJigyoNendo1.Location = New System.Drawing.Point(466, 410)
        Me.lblKampuJigyoNendo1.Name = "lblKampuJigyoNendo1"
        Me.lblKampuJigyoNendo1.Size = New System.Drawing.Size(145, 21)
        Me.lblKampuJigyoNendo1.TabIndex = 0
        Me.lblKampuJigyoNendo1.Text = "還付所得"
        '
        'lblSaigaiKessonNendoTo
        '
        Appearance309.TextHAlignAsString = "Center"
        Appearance309.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonNendoTo.Appearance = Appearance309
        Me.lblSaigaiKessonNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonNendoTo.Location = New System.Drawing.Point(192, 433)
        Me.lblSaigaiKessonNendoTo.Name = "lblSaigaiKessonNendoTo"
        Me.lblSaigaiKessonNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblSaigaiKessonNendoTo.TabIndex = 0
        Me.lblSaigaiKessonNendoTo.Text = "至"
        '
        'lblSaigaiKessonNendoFrom
        '
        Appearance310.TextHAlignAsString = "Center"
        Appearance310.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonNendoFrom.Appearance = Appearance310
        Me.lblSaigaiKessonNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonNendoFrom.Location = New System.Drawing.Point(192, 411)
        Me.lblSaigaiKessonNendoFrom.Name = "lblSaigaiKessonNendoFrom"
        Me.lblSaigaiKessonNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblSaigaiKessonNendoFrom.TabIndex = 0
        Me.lblSaigaiKessonNendoFrom.Text = "自"
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine98.Location = New System.Drawing.Point(392, 508)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 455)
        Me.JalnorexLine98.TabIndex = 0
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Vetical
        Me.JalnorexLine101.Location = New System.Drawing.Point(185, 403)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine101.TabIndex = 0
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(2, 458)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine102.TabIndex = 0
        Me.JalnorexLine102.TabStop = False
        '
        'lblSaigaiKessonNendo1
        '
        Appearance311.TextHAlignAsString = "Center"
        Appearance311.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonNendo1.Appearance = Appearance311
        Me.lblSaigaiKessonNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonNendo1.JustifyFull = True
        Me.lblSaigaiKessonNendo1.Location = New System.Drawing.Point(18, 410)
        Me.lblSaigaiKessonNendo1.Name = "lblSaigaiKessonNendo1"
        Me.lblSaigaiKessonNendo1.Size = New System.Drawing.Size(145, 21)
        Me.lblSaigaiKessonNendo1.TabIndex = 0
        Me.lblSaigaiKessonNendo1.Text = "災害欠損"
        '
        'lblKi
        '
        Appearance332.TextHAlignAsString = "Center"
        Appearance332.TextVAlignAsString = "Middle"
        Me.lblKi.Appearance = Appearance332
        Me.lblKi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKi.Location = New System.Drawing.Point(8, 379)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(792, 16)
        Me.lblKi.TabIndex = 0
        Me.lblKi.Text = "記"
        '
        'lblZeiho
        '
        Appearance333.TextHAlignAsString = "Left"
        Appearance333.TextVAlignAsString = "Middle"
        Me.lblZeiho.Appearance = Appearance333
        Me.lblZeiho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiho.Location = New System.Drawing.Point(136, 355)
        Me.lblZeiho.Name = "lblZeiho"
        Me.lblZeiho.Size = New System.Drawing.Size(594, 23)
        Me.lblZeiho.TabIndex = 0
        Me.lblZeiho.Text = "法人税法第80条の規定に基づき下記のとおり災害損失の繰戻しによる法人税額の還付を請求します。"
        '
        'txtJigyoShumokuName
        '
        Me.txtJigyoShumokuName.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtJigyoShumokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShumokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoShumokuName.Location = New System.Drawing.Point(490, 319)
        Me.txtJigyoShumokuName.MaxLength = 32
        Me.txtJigyoShumokuName.Name = "txtJigyoShumokuName"
        Me.txtJigyoShumokuName.ReadOnly = True
        Me.txtJigyoShumokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShumokuName.Size = New System.Drawing.Size(264, 20)
        Me.txtJigyoShumokuName.TabIndex = 12
        Me.txtJigyoShumokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoShumokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblJigyoShumokuName
        '
        Appearance334.TextHAlignAsString = "Center"
        Appearance334.TextVAlignAsString = "Middle"
        Me.lblJigyoShumokuName.Appearance = Appearance334
        Me.lblJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShumokuName.JustifyFull = True
        Me.lblJigyoShumokuName.Location = New System.Drawing.Point(340, 317)
        Me.lblJigyoShumokuName.Name = "lblJigyoShumokuName"
        Me.lblJigyoShumokuName.Size = New System.Drawing.Size(120, 24)
        Me.lblJigyoShumokuName.TabIndex = 0
        Me.lblJigyoShumokuName.Text = "事業種目"
        '
        'txtDaihyoshaAddress2
        '
        Me.txtDaihyoshaAddress2.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtDaihyoshaAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress2.Location = New System.Drawing.Point(472, 280)
        Me.txtDaihyoshaAddress2.MaxLength = 40
        Me.txtDaihyoshaAddress2.Name = "txtDaihyoshaAddress2"
        Me.txtDaihyoshaAddress2.ReadOnly = True
        Me.txtDaihyoshaAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress2.TabIndex = 11
        Me.txtDaihyoshaAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaAddress1
        '
        Me.txtDaihyoshaAddress1.AutoDropDown = True
        Me.txtDaihyoshaAddress1.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtDaihyoshaAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress1.Location = New System.Drawing.Point(472, 261)
        Me.txtDaihyoshaAddress1.MaxLength = 40
        Me.txtDaihyoshaAddress1.Name = "txtDaihyoshaAddress1"
        Me.txtDaihyoshaAddress1.ReadOnly = True
        Me.txtDaihyoshaAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
