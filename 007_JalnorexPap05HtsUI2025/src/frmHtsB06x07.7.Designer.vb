Partial Public Class frmHtsB06x07
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblShotokuKingakuTekiyoYoken
        '
        Me.lblShotokuKingakuTekiyoYoken.Location = New System.Drawing.Point(459, 553)
        Me.lblShotokuKingakuTekiyoYoken.Name = "lblShotokuKingakuTekiyoYoken"
        Me.lblShotokuKingakuTekiyoYoken.Size = New System.Drawing.Size(180, 20)
        Me.lblShotokuKingakuTekiyoYoken.TabIndex = 2306
        Me.lblShotokuKingakuTekiyoYoken.Text = "(14)≦(15)"
        '
        'lblKijunShotokuKingaku2
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKijunShotokuKingaku2.Appearance = Appearance39
        Me.lblKijunShotokuKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunShotokuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunShotokuKingaku2.JustifyFull = True
        Me.lblKijunShotokuKingaku2.JustifyPaddingLeft = 1
        Me.lblKijunShotokuKingaku2.JustifyPaddingRight = 1
        Me.lblKijunShotokuKingaku2.Location = New System.Drawing.Point(453, 370)
        Me.lblKijunShotokuKingaku2.Name = "lblKijunShotokuKingaku2"
        Me.lblKijunShotokuKingaku2.Size = New System.Drawing.Size(195, 16)
        Me.lblKijunShotokuKingaku2.TabIndex = 2305
        Me.lblKijunShotokuKingaku2.Text = "(別表四「52 の ①」-「37 の ①」-"
        '
        'lblZenJigyonendoKijunShotokuKingakuKei3
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Appearance = Appearance40
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.JustifyFull = True
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.JustifyPaddingLeft = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.JustifyPaddingRight = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Location = New System.Drawing.Point(452, 509)
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Name = "lblZenJigyonendoKijunShotokuKingakuKei3"
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Size = New System.Drawing.Size(195, 16)
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.TabIndex = 2304
        Me.lblZenJigyonendoKijunShotokuKingakuKei3.Text = "((前事業年度の月数調整前の(14))"
        '
        'txtZenJigyonendoKijunShotokuKingakuKei
        '
        Me.txtZenJigyonendoKijunShotokuKingakuKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenJigyonendoKijunShotokuKingakuKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtZenJigyonendoKijunShotokuKingakuKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyonendoKijunShotokuKingakuKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Location = New System.Drawing.Point(683, 496)
        Me.txtZenJigyonendoKijunShotokuKingakuKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenJigyonendoKijunShotokuKingakuKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Name = "txtZenJigyonendoKijunShotokuKingakuKei"
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Size = New System.Drawing.Size(126, 20)
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZenJigyonendoKijunShotokuKingakuKei.TabIndex = 16
        Me.txtZenJigyonendoKijunShotokuKingakuKei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZenJigyonendoKijunShotokuKingakuKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenJigyonendoKijunShotokuKingakuKei.Value = Nothing
        '
        'lblZenJigyonendoKijunShotokuKingakuKei1
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Appearance = Appearance41
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.JustifyFull = True
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.JustifyPaddingLeft = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.JustifyPaddingRight = 1
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Location = New System.Drawing.Point(452, 474)
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Name = "lblZenJigyonendoKijunShotokuKingakuKei1"
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Size = New System.Drawing.Size(195, 16)
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.TabIndex = 2300
        Me.lblZenJigyonendoKijunShotokuKingakuKei1.Text = "前事業年度の基準"
        '
        'lblKijunShotokuKingaku1
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKijunShotokuKingaku1.Appearance = Appearance42
        Me.lblKijunShotokuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunShotokuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunShotokuKingaku1.JustifyFull = True
        Me.lblKijunShotokuKingaku1.JustifyPaddingLeft = 1
        Me.lblKijunShotokuKingaku1.JustifyPaddingRight = 1
        Me.lblKijunShotokuKingaku1.Location = New System.Drawing.Point(460, 351)
        Me.lblKijunShotokuKingaku1.Name = "lblKijunShotokuKingaku1"
        Me.lblKijunShotokuKingaku1.Size = New System.Drawing.Size(180, 16)
        Me.lblKijunShotokuKingaku1.TabIndex = 2299
        Me.lblKijunShotokuKingaku1.Text = "当期の基準所得等金額"
        '
        'lblShotokuKingakuTekiyoYokenNo
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblShotokuKingakuTekiyoYokenNo.Appearance = Appearance43
        Me.lblShotokuKingakuTekiyoYokenNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingakuTekiyoYokenNo.Location = New System.Drawing.Point(652, 550)
        Me.lblShotokuKingakuTekiyoYokenNo.Name = "lblShotokuKingakuTekiyoYokenNo"
        Me.lblShotokuKingakuTekiyoYokenNo.Size = New System.Drawing.Size(20, 24)
        Me.lblShotokuKingakuTekiyoYokenNo.TabIndex = 2298
        Me.lblShotokuKingakuTekiyoYokenNo.Text = "16"
        '
        'lblZenJigyonendoKijunShotokuKingakuKeiNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Appearance = Appearance44
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Location = New System.Drawing.Point(652, 482)
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Name = "lblZenJigyonendoKijunShotokuKingakuKeiNo"
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.TabIndex = 2297
        Me.lblZenJigyonendoKijunShotokuKingakuKeiNo.Text = "15"
        '
        'lblKijunShotokuKingakuNo
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblKijunShotokuKingakuNo.Appearance = Appearance45
        Me.lblKijunShotokuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunShotokuKingakuNo.Location = New System.Drawing.Point(652, 357)
        Me.lblKijunShotokuKingakuNo.Name = "lblKijunShotokuKingakuNo"
        Me.lblKijunShotokuKingakuNo.Size = New System.Drawing.Size(20, 100)
        Me.lblKijunShotokuKingakuNo.TabIndex = 2296
        Me.lblKijunShotokuKingakuNo.Text = "14"
        '
        'lblShotokuKingaku
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = Appearance46
        Me.lblShotokuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(430, 348)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(19, 230)
        Me.lblShotokuKingaku.TabIndex = 2295
        Me.lblShotokuKingaku.Text = "所" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "得" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "係" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "件"
        '
        'lblTokiShokyakuSogaku2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuSogaku2.Appearance = Appearance47
        Me.lblTokiShokyakuSogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiShokyakuSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuSogaku2.JustifyPaddingLeft = 1
        Me.lblTokiShokyakuSogaku2.JustifyPaddingRight = 1
        Me.lblTokiShokyakuSogaku2.Location = New System.Drawing.Point(460, 78)
        Me.lblTokiShokyakuSogaku2.Name = "lblTokiShokyakuSogaku2"
        Me.lblTokiShokyakuSogaku2.Size = New System.Drawing.Size(180, 20)
        Me.lblTokiShokyakuSogaku2.TabIndex = 2260
        Me.lblTokiShokyakuSogaku2.Text = "(26)"
        '
        'lblTokiShokyakuSogakuNo
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuSogakuNo.Appearance = Appearance48
        Me.lblTokiShokyakuSogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuSogakuNo.Location = New System.Drawing.Point(652, 65)
        Me.lblTokiShokyakuSogakuNo.Name = "lblTokiShokyakuSogakuNo"
        Me.lblTokiShokyakuSogakuNo.Size = New System.Drawing.Size(20, 24)
        Me.lblTokiShokyakuSogakuNo.TabIndex = 2257
        Me.lblTokiShokyakuSogakuNo.Text = "10"
        '
        'lblKokunaiSetsubiToshiGakuNo
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKokunaiSetsubiToshiGakuNo.Appearance = Appearance49
        Me.lblKokunaiSetsubiToshiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiSetsubiToshiGakuNo.Location = New System.Drawing.Point(652, 5)
        Me.lblKokunaiSetsubiToshiGakuNo.Name = "lblKokunaiSetsubiToshiGakuNo"
        Me.lblKokunaiSetsubiToshiGakuNo.Size = New System.Drawing.Size(20, 44)
        Me.lblKokunaiSetsubiToshiGakuNo.TabIndex = 2256
        Me.lblKokunaiSetsubiToshiGakuNo.Text = "9"
        '
        'lblKeizokuKoyoHikakuKyuyoShikyuGakuNo
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Appearance = Appearance50
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Location = New System.Drawing.Point(262, 168)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Name = "lblKeizokuKoyoHikakuKyuyoShikyuGakuNo"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 24)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.TabIndex = 2254
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGakuNo.Text = "4"
        '
        'lblKeizokuKoyoKyuyoShikyuGakuNo
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Appearance = Appearance51
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Location = New System.Drawing.Point(262, 101)
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Name = "lblKeizokuKoyoKyuyoShikyuGakuNo"
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 44)
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.TabIndex = 2253
        Me.lblKeizokuKoyoKyuyoShikyuGakuNo.Text = "3"
        '
        'lblTokiShokyakuSogaku1
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblTokiShokyakuSogaku1.Appearance = Appearance52
        Me.lblTokiShokyakuSogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiShokyakuSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShokyakuSogaku1.JustifyFull = True
        Me.lblTokiShokyakuSogaku1.JustifyPaddingLeft = 1
        Me.lblTokiShokyakuSogaku1.JustifyPaddingRight = 1
        Me.lblTokiShokyakuSogaku1.Location = New System.Drawing.Point(460, 57)
        Me.lblTokiShokyakuSogaku1.Name = "lblTokiShokyakuSogaku1"
        Me.lblTokiShokyakuSogaku1.Size = New System.Drawing.Size(180, 20)
        Me.lblTokiShokyakuSogaku1.TabIndex = 2250
        Me.lblTokiShokyakuSogaku1.Text = "当期償却費総額"
        '
        'lblKokunaiSetsubiToshiGaku
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblKokunaiSetsubiToshiGaku.Appearance = Appearance53
        Me.lblKokunaiSetsubiToshiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaiSetsubiToshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaiSetsubiToshiGaku.JustifyFull = True
        Me.lblKokunaiSetsubiToshiGaku.JustifyPaddingLeft = 1
        Me.lblKokunaiSetsubiToshiGaku.JustifyPaddingRight = 1
        Me.lblKokunaiSetsubiToshiGaku.Location = New System.Drawing.Point(460, 17)
        Me.lblKokunaiSetsubiToshiGaku.Name = "lblKokunaiSetsubiToshiGaku"
        Me.lblKokunaiSetsubiToshiGaku.Size = New System.Drawing.Size(180, 20)
        Me.lblKokunaiSetsubiToshiGaku.TabIndex = 2249
        Me.lblKokunaiSetsubiToshiGaku.Text = "国内設備投資額"
        '
        'lblKeizokuKoyoHikakuKyuyoShikyuGaku2
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Appearance = Appearance54
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Location = New System.Drawing.Point(71, 181)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Name = "lblKeizokuKoyoHikakuKyuyoShikyuGaku2"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Size = New System.Drawing.Size(139, 20)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.TabIndex = 2247
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku2.Text = "(23の②)又は(23の③)"
        '
        'lblKeizokuKoyoHikakuKyuyoShikyuGaku1
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Appearance = Appearance55
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Location = New System.Drawing.Point(25, 159)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Name = "lblKeizokuKoyoHikakuKyuyoShikyuGaku1"
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Size = New System.Drawing.Size(230, 20)
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.TabIndex = 2246
        Me.lblKeizokuKoyoHikakuKyuyoShikyuGaku1.Text = "継続雇用者比較給与等支給額"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(450, 543)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine34.TabIndex = 2245
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(450, 469)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine30.TabIndex = 2244
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(450, 101)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine28.TabIndex = 2242
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(450, 53)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(369, 1)
        Me.JalnorexLine27.TabIndex = 2241
        Me.JalnorexLine27.TabStop = False
        '
        'lblKeizokuKoyoKyuyoShikyuGaku2
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Appearance = Appearance56
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Location = New System.Drawing.Point(110, 123)
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Name = "lblKeizokuKoyoKyuyoShikyuGaku2"
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Size = New System.Drawing.Size(60, 20)
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.TabIndex = 2237
        Me.lblKeizokuKoyoKyuyoShikyuGaku2.Text = "(23の①)"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(672, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine11.TabIndex = 2236
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(449, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine9.TabIndex = 2234
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(428, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine8.TabIndex = 2233
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(282, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine7.TabIndex = 2232
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(260, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 583)
        Me.JalnorexLine6.TabIndex = 2231
        Me.JalnorexLine6.TabStop = False
        '
        'lblKokunaisetsubi
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKokunaisetsubi.Appearance = Appearance57
        Me.lblKokunaisetsubi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKokunaisetsubi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokunaisetsubi.Location = New System.Drawing.Point(430, 3)
        Me.lblKokunaisetsubi.Name = "lblKokunaisetsubi"
        Me.lblKokunaisetsubi.Size = New System.Drawing.Size(19, 341)
        Me.lblKokunaisetsubi.TabIndex = 2230
        Me.lblKokunaisetsubi.Text = "国" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "備" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "投" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "係" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "件"
        '
        'lblKeizokuKoyoKyuyoShikyuGaku1
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Appearance = Appearance58
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.JustifyFull = True
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Location = New System.Drawing.Point(25, 106)
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Name = "lblKeizokuKoyoKyuyoShikyuGaku1"
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Size = New System.Drawing.Size(230, 20)
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.TabIndex = 2229
        Me.lblKeizokuKoyoKyuyoShikyuGaku1.Text = "継続雇用者給与等支給額"
        '
        'lblKeizokuKoyosha1
        '
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyosha1.Appearance = Appearance59
        Me.lblKeizokuKoyosha1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyosha1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyosha1.Location = New System.Drawing.Point(2, 9)
        Me.lblKeizokuKoyosha1.Name = "lblKeizokuKoyosha1"
        Me.lblKeizokuKoyosha1.Size = New System.Drawing.Size(18, 565)
        Me.lblKeizokuKoyosha1.TabIndex = 2227
        Me.lblKeizokuKoyosha1.Text = "継" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "続" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "雇" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "用" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "与" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "給" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "係" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "る" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "件"
        '
        'lblKimatsuShihonkinGakuNo
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonkinGakuNo.Appearance = Appearance60
        Me.lblKimatsuShihonkinGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonkinGakuNo.Location = New System.Drawing.Point(260, 1)
        Me.lblKimatsuShihonkinGakuNo.Name = "lblKimatsuShihonkinGakuNo"
        Me.lblKimatsuShihonkinGakuNo.Size = New System.Drawing.Size(23, 47)
        Me.lblKimatsuShihonkinGakuNo.TabIndex = 2324
        Me.lblKimatsuShihonkinGakuNo.Text = "1"
        '
        'lblKeizokuKoyoZokaRate3
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoZokaRate3.Appearance = Appearance61
        Me.lblKeizokuKoyoZokaRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoZokaRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoZokaRate3.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoZokaRate3.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoZokaRate3.Location = New System.Drawing.Point(109, 262)
        Me.lblKeizokuKoyoZokaRate3.Name = "lblKeizokuKoyoZokaRate3"
        Me.lblKeizokuKoyoZokaRate3.Size = New System.Drawing.Size(63, 13)
        Me.lblKeizokuKoyoZokaRate3.TabIndex = 2337
        Me.lblKeizokuKoyoZokaRate3.Text = "(4)"
        '
        'lblKeizokuKoyoKyuyoShikyuGakuYen
        '
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Appearance = Appearance62
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.AutoSize = True
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Location = New System.Drawing.Point(407, 96)
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Name = "lblKeizokuKoyoKyuyoShikyuGakuYen"
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.TabIndex = 2314
        Me.lblKeizokuKoyoKyuyoShikyuGakuYen.Text = "円"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 516)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'chkSetsuritsuJigyonendoKbn
        '
        Appearance63.FontData.Name = "ＭＳ ゴシック"
        Appearance63.FontData.SizeInPoints = 9.75!
        Me.chkSetsuritsuJigyonendoKbn.Appearance = Appearance63
        Me.chkSetsuritsuJigyonendoKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkSetsuritsuJigyonendoKbn.Location = New System.Drawing.Point(11, 28)
        Me.chkSetsuritsuJigyonendoKbn.Name = "chkSetsuritsuJigyonendoKbn"
        Me.chkSetsuritsuJigyonendoKbn.Size = New System.Drawing.Size(434, 20)
        Me.chkSetsuritsuJigyonendoKbn.TabIndex = 0
        Me.chkSetsuritsuJigyonendoKbn.Text = "当該事業年度が設立事業年度の場合はチェックをしてください。"
        '
        'frmHtsB06x07
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.chkSetsuritsuJigyonendoKbn)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB06x07"
        Me.ReportClassName = New String() {"HtsB06x07Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.chkSetsuritsuJigyonendoKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlButtom.ResumeLayout(False)
        Me.pnlButtom.PerformLayout()
        CType(Me.txtTokuteiSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoSashihikiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKoyoAnteiJoseiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuShokyakuJumbikinTsumitateGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonEkiGenkaShokyakuhi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGenkaShokyakuhiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTsukisuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKikanJigyoNendoTsukisu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKikanKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKeizokuKoyoshaHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokuteiKoyoshaKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyoNendoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTekiyoKyuyoTashaShiharaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        CType(Me.txtTokuteizeigakuKojoKiteiTekiyoHantei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoSpecialKojoHantei2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokunaisetsubiTekiyoYoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoSpecialKojoHantei1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokunaiSetsubiToshiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoTekiyoYoken3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoTekiyoYoken2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsujugyoinSu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuShihonkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoZokaRate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunShotokuKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunShotokuKingakuBunbo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKijunShotokuKingakuBunshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKingakuTekiyoYoken, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShokyakuSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoHikakuKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeizokuKoyoKyuyoShikyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenJigyonendoKijunShotokuKingakuKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.chkSetsuritsuJigyonendoKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
