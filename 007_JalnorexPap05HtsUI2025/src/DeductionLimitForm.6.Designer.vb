Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance78 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance57
        Me.lblYen1.AutoSize = True
        Me.lblYen1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(395, 38)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(17, 14)
        Me.lblYen1.TabIndex = 1271
        Me.lblYen1.Text = "円"
        '
        'txtJigyoNendoTo6
        '
        Me.txtJigyoNendoTo6.ButtonWidth = 11
        Me.txtJigyoNendoTo6.CmbEraWidth = 22
        Me.txtJigyoNendoTo6.CmbNumWidth = 21
        Me.txtJigyoNendoTo6.Day = 0
        Me.txtJigyoNendoTo6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Era = "令和"
        Me.txtJigyoNendoTo6.EraNumber = 5
        Me.txtJigyoNendoTo6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.EraSetting = True
        Me.txtJigyoNendoTo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo6.Location = New System.Drawing.Point(5, 1123)
        Me.txtJigyoNendoTo6.Month = 0
        Me.txtJigyoNendoTo6.Name = "txtJigyoNendoTo6"
        Me.txtJigyoNendoTo6.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo6.TabIndex = 85
        Me.txtJigyoNendoTo6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo6.Year = 0
        '
        'txtJigyoNendoFrom6
        '
        Me.txtJigyoNendoFrom6.ButtonWidth = 11
        Me.txtJigyoNendoFrom6.CmbEraWidth = 22
        Me.txtJigyoNendoFrom6.CmbNumWidth = 21
        Me.txtJigyoNendoFrom6.Day = 0
        Me.txtJigyoNendoFrom6.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Era = "令和"
        Me.txtJigyoNendoFrom6.EraNumber = 5
        Me.txtJigyoNendoFrom6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.EraSetting = True
        Me.txtJigyoNendoFrom6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom6.Location = New System.Drawing.Point(5, 1084)
        Me.txtJigyoNendoFrom6.Month = 0
        Me.txtJigyoNendoFrom6.Name = "txtJigyoNendoFrom6"
        Me.txtJigyoNendoFrom6.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom6.TabIndex = 84
        Me.txtJigyoNendoFrom6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Year = 0
        '
        'txtJigyoNendoTo5
        '
        Me.txtJigyoNendoTo5.ButtonWidth = 11
        Me.txtJigyoNendoTo5.CmbEraWidth = 22
        Me.txtJigyoNendoTo5.CmbNumWidth = 21
        Me.txtJigyoNendoTo5.Day = 0
        Me.txtJigyoNendoTo5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Era = "令和"
        Me.txtJigyoNendoTo5.EraNumber = 5
        Me.txtJigyoNendoTo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.EraSetting = True
        Me.txtJigyoNendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo5.Location = New System.Drawing.Point(5, 1006)
        Me.txtJigyoNendoTo5.Month = 0
        Me.txtJigyoNendoTo5.Name = "txtJigyoNendoTo5"
        Me.txtJigyoNendoTo5.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo5.TabIndex = 70
        Me.txtJigyoNendoTo5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Year = 0
        '
        'txtJigyoNendoFrom5
        '
        Me.txtJigyoNendoFrom5.ButtonWidth = 11
        Me.txtJigyoNendoFrom5.CmbEraWidth = 22
        Me.txtJigyoNendoFrom5.CmbNumWidth = 21
        Me.txtJigyoNendoFrom5.Day = 0
        Me.txtJigyoNendoFrom5.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Era = "令和"
        Me.txtJigyoNendoFrom5.EraNumber = 5
        Me.txtJigyoNendoFrom5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.EraSetting = True
        Me.txtJigyoNendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom5.Location = New System.Drawing.Point(5, 967)
        Me.txtJigyoNendoFrom5.Month = 0
        Me.txtJigyoNendoFrom5.Name = "txtJigyoNendoFrom5"
        Me.txtJigyoNendoFrom5.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom5.TabIndex = 69
        Me.txtJigyoNendoFrom5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Year = 0
        '
        'txtJigyoNendoTo4
        '
        Me.txtJigyoNendoTo4.ButtonWidth = 11
        Me.txtJigyoNendoTo4.CmbEraWidth = 22
        Me.txtJigyoNendoTo4.CmbNumWidth = 21
        Me.txtJigyoNendoTo4.Day = 0
        Me.txtJigyoNendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Era = "令和"
        Me.txtJigyoNendoTo4.EraNumber = 5
        Me.txtJigyoNendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.EraSetting = True
        Me.txtJigyoNendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo4.Location = New System.Drawing.Point(5, 889)
        Me.txtJigyoNendoTo4.Month = 0
        Me.txtJigyoNendoTo4.Name = "txtJigyoNendoTo4"
        Me.txtJigyoNendoTo4.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo4.TabIndex = 55
        Me.txtJigyoNendoTo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Year = 0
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
        Me.txtJigyoNendoFrom4.Location = New System.Drawing.Point(5, 850)
        Me.txtJigyoNendoFrom4.Month = 0
        Me.txtJigyoNendoFrom4.Name = "txtJigyoNendoFrom4"
        Me.txtJigyoNendoFrom4.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom4.TabIndex = 54
        Me.txtJigyoNendoFrom4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Year = 0
        '
        'txtJigyoNendoTo3
        '
        Me.txtJigyoNendoTo3.ButtonWidth = 11
        Me.txtJigyoNendoTo3.CmbEraWidth = 22
        Me.txtJigyoNendoTo3.CmbNumWidth = 21
        Me.txtJigyoNendoTo3.Day = 0
        Me.txtJigyoNendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Era = "令和"
        Me.txtJigyoNendoTo3.EraNumber = 5
        Me.txtJigyoNendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.EraSetting = True
        Me.txtJigyoNendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo3.Location = New System.Drawing.Point(5, 772)
        Me.txtJigyoNendoTo3.Month = 0
        Me.txtJigyoNendoTo3.Name = "txtJigyoNendoTo3"
        Me.txtJigyoNendoTo3.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo3.TabIndex = 40
        Me.txtJigyoNendoTo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Year = 0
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
        Me.txtJigyoNendoFrom3.Location = New System.Drawing.Point(5, 734)
        Me.txtJigyoNendoFrom3.Month = 0
        Me.txtJigyoNendoFrom3.Name = "txtJigyoNendoFrom3"
        Me.txtJigyoNendoFrom3.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom3.TabIndex = 39
        Me.txtJigyoNendoFrom3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Year = 0
        '
        'txtJigyoNendoTo2
        '
        Me.txtJigyoNendoTo2.ButtonWidth = 11
        Me.txtJigyoNendoTo2.CmbEraWidth = 22
        Me.txtJigyoNendoTo2.CmbNumWidth = 21
        Me.txtJigyoNendoTo2.Day = 0
        Me.txtJigyoNendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Era = "令和"
        Me.txtJigyoNendoTo2.EraNumber = 5
        Me.txtJigyoNendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.EraSetting = True
        Me.txtJigyoNendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo2.Location = New System.Drawing.Point(5, 655)
        Me.txtJigyoNendoTo2.Month = 0
        Me.txtJigyoNendoTo2.Name = "txtJigyoNendoTo2"
        Me.txtJigyoNendoTo2.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo2.TabIndex = 25
        Me.txtJigyoNendoTo2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo2.Year = 0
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
        Me.txtJigyoNendoFrom2.Location = New System.Drawing.Point(5, 616)
        Me.txtJigyoNendoFrom2.Month = 0
        Me.txtJigyoNendoFrom2.Name = "txtJigyoNendoFrom2"
        Me.txtJigyoNendoFrom2.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom2.TabIndex = 24
        Me.txtJigyoNendoFrom2.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom2.Year = 0
        '
        'txtJigyoNendoTo1
        '
        Me.txtJigyoNendoTo1.ButtonWidth = 11
        Me.txtJigyoNendoTo1.CmbEraWidth = 22
        Me.txtJigyoNendoTo1.CmbNumWidth = 21
        Me.txtJigyoNendoTo1.Day = 0
        Me.txtJigyoNendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Era = "令和"
        Me.txtJigyoNendoTo1.EraNumber = 5
        Me.txtJigyoNendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.EraSetting = True
        Me.txtJigyoNendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo1.Location = New System.Drawing.Point(5, 539)
        Me.txtJigyoNendoTo1.Month = 0
        Me.txtJigyoNendoTo1.Name = "txtJigyoNendoTo1"
        Me.txtJigyoNendoTo1.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoTo1.TabIndex = 14
        Me.txtJigyoNendoTo1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo1.Year = 0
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
        Me.txtJigyoNendoFrom1.Location = New System.Drawing.Point(5, 500)
        Me.txtJigyoNendoFrom1.Month = 0
        Me.txtJigyoNendoFrom1.Name = "txtJigyoNendoFrom1"
        Me.txtJigyoNendoFrom1.Size = New System.Drawing.Size(117, 25)
        Me.txtJigyoNendoFrom1.TabIndex = 13
        Me.txtJigyoNendoFrom1.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom1.Year = 0
        '
        'lblsubTitle2
        '
        Me.lblsubTitle2.Appearance = Appearance58
        Me.lblsubTitle2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsubTitle2.JustifyPaddingLeft = 200
        Me.lblsubTitle2.JustifyPaddingRight = 200
        Me.lblsubTitle2.Location = New System.Drawing.Point(3, 357)
        Me.lblsubTitle2.Name = "lblsubTitle2"
        Me.lblsubTitle2.Size = New System.Drawing.Size(818, 30)
        Me.lblsubTitle2.TabIndex = 471
        Me.lblsubTitle2.Text = "前３年以内の控除余裕額又は控除限度超過額に関する明細"
        '
        'lblNo37
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblNo37.Appearance = Appearance59
        Me.lblNo37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo37.Location = New System.Drawing.Point(184, 1449)
        Me.lblNo37.Name = "lblNo37"
        Me.lblNo37.Size = New System.Drawing.Size(20, 36)
        Me.lblNo37.TabIndex = 1270
        Me.lblNo37.Text = "37"
        '
        'lblNo36
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblNo36.Appearance = Appearance60
        Me.lblNo36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.Location = New System.Drawing.Point(184, 1411)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(20, 36)
        Me.lblNo36.TabIndex = 1269
        Me.lblNo36.Text = "36"
        '
        'lblNo35
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblNo35.Appearance = Appearance62
        Me.lblNo35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo35.Location = New System.Drawing.Point(184, 1372)
        Me.lblNo35.Name = "lblNo35"
        Me.lblNo35.Size = New System.Drawing.Size(20, 36)
        Me.lblNo35.TabIndex = 1268
        Me.lblNo35.Text = "35"
        '
        'lblNo34
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblNo34.Appearance = Appearance63
        Me.lblNo34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo34.Location = New System.Drawing.Point(184, 1333)
        Me.lblNo34.Name = "lblNo34"
        Me.lblNo34.Size = New System.Drawing.Size(20, 36)
        Me.lblNo34.TabIndex = 1267
        Me.lblNo34.Text = "34"
        '
        'lblNo33
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblNo33.Appearance = Appearance64
        Me.lblNo33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo33.Location = New System.Drawing.Point(184, 1293)
        Me.lblNo33.Name = "lblNo33"
        Me.lblNo33.Size = New System.Drawing.Size(20, 36)
        Me.lblNo33.TabIndex = 1266
        Me.lblNo33.Text = "33"
        '
        'lblNo32
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblNo32.Appearance = Appearance65
        Me.lblNo32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo32.Location = New System.Drawing.Point(184, 1254)
        Me.lblNo32.Name = "lblNo32"
        Me.lblNo32.Size = New System.Drawing.Size(20, 36)
        Me.lblNo32.TabIndex = 1265
        Me.lblNo32.Text = "32"
        '
        'lblNo31
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblNo31.Appearance = Appearance66
        Me.lblNo31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo31.Location = New System.Drawing.Point(184, 1216)
        Me.lblNo31.Name = "lblNo31"
        Me.lblNo31.Size = New System.Drawing.Size(20, 36)
        Me.lblNo31.TabIndex = 1264
        Me.lblNo31.Text = "31"
        '
        'lblNo30
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblNo30.Appearance = Appearance67
        Me.lblNo30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo30.Location = New System.Drawing.Point(184, 1177)
        Me.lblNo30.Name = "lblNo30"
        Me.lblNo30.Size = New System.Drawing.Size(20, 36)
        Me.lblNo30.TabIndex = 1263
        Me.lblNo30.Text = "30"
        '
        'lblNo29
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblNo29.Appearance = Appearance68
        Me.lblNo29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo29.Location = New System.Drawing.Point(184, 1137)
        Me.lblNo29.Name = "lblNo29"
        Me.lblNo29.Size = New System.Drawing.Size(20, 36)
        Me.lblNo29.TabIndex = 1262
        Me.lblNo29.Text = "29"
        '
        'lblNo28
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblNo28.Appearance = Appearance69
        Me.lblNo28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo28.Location = New System.Drawing.Point(184, 1098)
        Me.lblNo28.Name = "lblNo28"
        Me.lblNo28.Size = New System.Drawing.Size(20, 36)
        Me.lblNo28.TabIndex = 1261
        Me.lblNo28.Text = "28"
        '
        'lblNo27
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblNo27.Appearance = Appearance70
        Me.lblNo27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo27.Location = New System.Drawing.Point(184, 1060)
        Me.lblNo27.Name = "lblNo27"
        Me.lblNo27.Size = New System.Drawing.Size(20, 36)
        Me.lblNo27.TabIndex = 1260
        Me.lblNo27.Text = "27"
        '
        'lblNo26
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblNo26.Appearance = Appearance71
        Me.lblNo26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo26.Location = New System.Drawing.Point(184, 1021)
        Me.lblNo26.Name = "lblNo26"
        Me.lblNo26.Size = New System.Drawing.Size(20, 36)
        Me.lblNo26.TabIndex = 1259
        Me.lblNo26.Text = "26"
        '
        'lblNo25
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblNo25.Appearance = Appearance72
        Me.lblNo25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.Location = New System.Drawing.Point(184, 982)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 36)
        Me.lblNo25.TabIndex = 1258
        Me.lblNo25.Text = "25"
        '
        'lblNo24
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblNo24.Appearance = Appearance73
        Me.lblNo24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.Location = New System.Drawing.Point(184, 942)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(20, 36)
        Me.lblNo24.TabIndex = 1257
        Me.lblNo24.Text = "24"
        '
        'lblNo23
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblNo23.Appearance = Appearance74
        Me.lblNo23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.Location = New System.Drawing.Point(184, 903)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(20, 36)
        Me.lblNo23.TabIndex = 1256
        Me.lblNo23.Text = "23"
        '
        'lblNo22
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblNo22.Appearance = Appearance75
        Me.lblNo22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.Location = New System.Drawing.Point(184, 866)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(20, 33)
        Me.lblNo22.TabIndex = 1255
        Me.lblNo22.Text = "22"
        '
        'lblNo21
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblNo21.Appearance = Appearance76
        Me.lblNo21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.Location = New System.Drawing.Point(184, 826)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(20, 36)
        Me.lblNo21.TabIndex = 1254
        Me.lblNo21.Text = "21"
        '
        'lblNo20
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance77
        Me.lblNo20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(184, 786)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(20, 36)
        Me.lblNo20.TabIndex = 1253
        Me.lblNo20.Text = "20"
        '
        'lblNo19
        '
        Appearance78.TextHAlignAsString = "Center"
        Appearance78.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance78
        Me.lblNo19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(184, 747)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(20, 36)
        Me.lblNo19.TabIndex = 1252
        Me.lblNo19.Text = "19"
        '
        'lblNo18
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblNo18.Appearance = Appearance79
        Me.lblNo18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo18.Location = New System.Drawing.Point(184, 709)
        Me.lblNo18.Name = "lblNo18"
        Me.lblNo18.Size = New System.Drawing.Size(20, 36)
        Me.lblNo18.TabIndex = 1251
        Me.lblNo18.Text = "18"
        '
        'lblNo17
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblNo17.Appearance = Appearance80
        Me.lblNo17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo17.Location = New System.Drawing.Point(184, 670)
        Me.lblNo17.Name = "lblNo17"
        Me.lblNo17.Size = New System.Drawing.Size(20, 36)
        Me.lblNo17.TabIndex = 1250
        Me.lblNo17.Text = "17"
        '
        'lblNo16
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = Appearance81
        Me.lblNo16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(184, 631)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(20, 36)
        Me.lblNo16.TabIndex = 1249
        Me.lblNo16.Text = "16"
        '
        'lblNo15
        '
        Appearance82.TextHAlignAsString = "Center"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblNo15.Appearance = Appearance82
        Me.lblNo15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo15.Location = New System.Drawing.Point(184, 592)
        Me.lblNo15.Name = "lblNo15"
        Me.lblNo15.Size = New System.Drawing.Size(20, 36)
        Me.lblNo15.TabIndex = 1248
        Me.lblNo15.Text = "15"
        '
        'lblNo14
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblNo14.Appearance = Appearance22
        Me.lblNo14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo14.Location = New System.Drawing.Point(184, 553)
        Me.lblNo14.Name = "lblNo14"
        Me.lblNo14.Size = New System.Drawing.Size(20, 36)
        Me.lblNo14.TabIndex = 1247
        Me.lblNo14.Text = "14"
        '
        'lblNo13
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = Appearance23
        Me.lblNo13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(184, 514)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(20, 36)
        Me.lblNo13.TabIndex = 1246
        Me.lblNo13.Text = "13"
        '
        'lblNo12
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = Appearance24
        Me.lblNo12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(184, 474)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(20, 36)
        Me.lblNo12.TabIndex = 1245
        Me.lblNo12.Text = "12"
        '
        'lblNo11
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance25
        Me.lblNo11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(639, 292)
        Me.lblNo11.Name = "lblNo11"
        Me.lblNo11.Size = New System.Drawing.Size(20, 59)
        Me.lblNo11.TabIndex = 1244
        Me.lblNo11.Text = "11"
        '
        'lblNo10
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = Appearance26
        Me.lblNo10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(639, 228)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(20, 62)
        Me.lblNo10.TabIndex = 1243
        Me.lblNo10.Text = "10"
        '
        'lblNo9
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = Appearance27
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(640, 164)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(18, 62)
        Me.lblNo9.TabIndex = 1242
        Me.lblNo9.Text = "9"
        '
        'lblNo8
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = Appearance28
        Me.lblNo8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(640, 100)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(18, 62)
        Me.lblNo8.TabIndex = 1241
        Me.lblNo8.Text = "8"

    End Sub

End Class
