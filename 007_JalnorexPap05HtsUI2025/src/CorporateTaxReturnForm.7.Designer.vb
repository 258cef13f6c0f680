Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance327 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance328 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance331 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance330 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance333 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance332 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance335 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance334 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance336 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance343 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance344 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance345 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance295 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance586 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance337 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance338 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtChihoKazeiHojinZei
        '
        Me.txtChihoKazeiHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoKazeiHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtChihoKazeiHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKazeiHojinZei.TabIndex = 2
        Me.txtChihoKazeiHojinZei.TabStop = False
        Me.txtChihoKazeiHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoKazeiHojinZei.Value = Nothing


        '
        'txtChihoKijunRyuhoHojinZei
        '
        Me.txtChihoKijunRyuhoHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKijunRyuhoHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoKijunRyuhoHojinZei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChihoKijunRyuhoHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoKijunRyuhoHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoKijunRyuhoHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKijunRyuhoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoKijunRyuhoHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChihoKijunRyuhoHojinZei.Location = New System.Drawing.Point(240, 58)
        Me.txtChihoKijunRyuhoHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoKijunRyuhoHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoKijunRyuhoHojinZei.Name = "txtChihoKijunRyuhoHojinZei"
        Me.txtChihoKijunRyuhoHojinZei.ReadOnly = True
        Me.txtChihoKijunRyuhoHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChihoKijunRyuhoHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtChihoKijunRyuhoHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoKijunRyuhoHojinZei.TabIndex = 1
        Me.txtChihoKijunRyuhoHojinZei.TabStop = False
        Me.txtChihoKijunRyuhoHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChihoKijunRyuhoHojinZei.Value = Nothing

        '
        'lblJoyoRiekiHaito_2
        '
        Appearance79.TextVAlignAsString = "Top"
        Me.lblJoyoRiekiHaito_2.Appearance = Appearance79
        Me.lblJoyoRiekiHaito_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJoyoRiekiHaito_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoyoRiekiHaito_2.JustifyFull = True
        Me.lblJoyoRiekiHaito_2.JustifyPaddingLeft = 1
        Me.lblJoyoRiekiHaito_2.JustifyPaddingRight = 1
        Me.lblJoyoRiekiHaito_2.Location = New System.Drawing.Point(386, 322)
        Me.lblJoyoRiekiHaito_2.Name = "lblJoyoRiekiHaito_2"
        Me.lblJoyoRiekiHaito_2.Size = New System.Drawing.Size(218, 14)
        Me.lblJoyoRiekiHaito_2.TabIndex = 730
        Me.lblJoyoRiekiHaito_2.Text = "（剰余金の分配）の金額"
        '
        'lblJoyoRiekiHaito_1
        '
        Appearance146.TextVAlignAsString = "Bottom"
        Me.lblJoyoRiekiHaito_1.Appearance = Appearance146
        Me.lblJoyoRiekiHaito_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoyoRiekiHaito_1.JustifyFull = True
        Me.lblJoyoRiekiHaito_1.JustifyPaddingLeft = 1
        Me.lblJoyoRiekiHaito_1.JustifyPaddingRight = 1
        Me.lblJoyoRiekiHaito_1.Location = New System.Drawing.Point(386, 307)
        Me.lblJoyoRiekiHaito_1.Name = "lblJoyoRiekiHaito_1"
        Me.lblJoyoRiekiHaito_1.Size = New System.Drawing.Size(218, 15)
        Me.lblJoyoRiekiHaito_1.TabIndex = 731
        Me.lblJoyoRiekiHaito_1.Text = "剰余金・利益の配当"
        '
        'lblChihoShuseiNofuZeiTenki_1
        '
        Appearance327.TextVAlignAsString = "Bottom"
        Me.lblChihoShuseiNofuZeiTenki_1.Appearance = Appearance327
        Me.lblChihoShuseiNofuZeiTenki_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShuseiNofuZeiTenki_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiNofuZeiTenki_1.JustifyFull = True
        Me.lblChihoShuseiNofuZeiTenki_1.JustifyPaddingLeft = 1
        Me.lblChihoShuseiNofuZeiTenki_1.JustifyPaddingRight = 1
        Me.lblChihoShuseiNofuZeiTenki_1.Location = New System.Drawing.Point(386, 247)
        Me.lblChihoShuseiNofuZeiTenki_1.Name = "lblChihoShuseiNofuZeiTenki_1"
        Me.lblChihoShuseiNofuZeiTenki_1.Size = New System.Drawing.Size(200, 15)
        Me.lblChihoShuseiNofuZeiTenki_1.TabIndex = 727
        Me.lblChihoShuseiNofuZeiTenki_1.Text = "場合のこの申告により納付"
        '
        'lblChihoShuseiNofuZeiTenki_2
        '
        Appearance328.TextVAlignAsString = "Top"
        Me.lblChihoShuseiNofuZeiTenki_2.Appearance = Appearance328
        Me.lblChihoShuseiNofuZeiTenki_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShuseiNofuZeiTenki_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShuseiNofuZeiTenki_2.JustifyFull = True
        Me.lblChihoShuseiNofuZeiTenki_2.JustifyPaddingLeft = 1
        Me.lblChihoShuseiNofuZeiTenki_2.JustifyPaddingRight = 1
        Me.lblChihoShuseiNofuZeiTenki_2.Location = New System.Drawing.Point(386, 265)
        Me.lblChihoShuseiNofuZeiTenki_2.Name = "lblChihoShuseiNofuZeiTenki_2"
        Me.lblChihoShuseiNofuZeiTenki_2.Size = New System.Drawing.Size(200, 15)
        Me.lblChihoShuseiNofuZeiTenki_2.TabIndex = 728
        Me.lblChihoShuseiNofuZeiTenki_2.Text = "すべき地方法人税額"
        '
        'lblChihoKazeiHojinZei_2
        '
        Appearance331.TextHAlignAsString = "Center"
        Appearance331.TextVAlignAsString = "Top"
        Me.lblChihoKazeiHojinZei_2.Appearance = Appearance331
        Me.lblChihoKazeiHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKazeiHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei_2.Location = New System.Drawing.Point(61, 119)
        Me.lblChihoKazeiHojinZei_2.Name = "lblChihoKazeiHojinZei_2"
        Me.lblChihoKazeiHojinZei_2.Size = New System.Drawing.Size(154, 16)
        Me.lblChihoKazeiHojinZei_2.TabIndex = 672
        Me.lblChihoKazeiHojinZei_2.Text = "（28）＋（29）"
        '
        'lblChihoKazeiHojinZei_1
        '
        Appearance330.TextVAlignAsString = "Bottom"
        Me.lblChihoKazeiHojinZei_1.Appearance = Appearance330
        Me.lblChihoKazeiHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKazeiHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKazeiHojinZei_1.JustifyFull = True
        Me.lblChihoKazeiHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChihoKazeiHojinZei_1.JustifyPaddingRight = 1
        Me.lblChihoKazeiHojinZei_1.Location = New System.Drawing.Point(61, 96)
        Me.lblChihoKazeiHojinZei_1.Name = "lblChihoKazeiHojinZei_1"
        Me.lblChihoKazeiHojinZei_1.Size = New System.Drawing.Size(154, 19)
        Me.lblChihoKazeiHojinZei_1.TabIndex = 671
        Me.lblChihoKazeiHojinZei_1.Text = "課税標準法人税額"
        '
        'lblChihoChihoHojinZei_2
        '
        Appearance333.TextHAlignAsString = "Center"
        Appearance333.TextVAlignAsString = "Top"
        Me.lblChihoChihoHojinZei_2.Appearance = Appearance333
        Me.lblChihoChihoHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoChihoHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinZei_2.Location = New System.Drawing.Point(34, 165)
        Me.lblChihoChihoHojinZei_2.Name = "lblChihoChihoHojinZei_2"
        Me.lblChihoChihoHojinZei_2.Size = New System.Drawing.Size(181, 16)
        Me.lblChihoChihoHojinZei_2.TabIndex = 675
        Me.lblChihoChihoHojinZei_2.Text = "（53）"
        '
        'lblChihoChihoHojinZei_1
        '
        Appearance332.TextVAlignAsString = "Bottom"
        Me.lblChihoChihoHojinZei_1.Appearance = Appearance332
        Me.lblChihoChihoHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoChihoHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChihoHojinZei_1.JustifyFull = True
        Me.lblChihoChihoHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChihoChihoHojinZei_1.JustifyPaddingRight = 1
        Me.lblChihoChihoHojinZei_1.Location = New System.Drawing.Point(34, 144)
        Me.lblChihoChihoHojinZei_1.Name = "lblChihoChihoHojinZei_1"
        Me.lblChihoChihoHojinZei_1.Size = New System.Drawing.Size(181, 19)
        Me.lblChihoChihoHojinZei_1.TabIndex = 674
        Me.lblChihoChihoHojinZei_1.Text = "地方法人税額"
        '
        'lblChihoRyuhoHojinZei_2
        '
        Appearance335.TextHAlignAsString = "Center"
        Appearance335.TextVAlignAsString = "Top"
        Me.lblChihoRyuhoHojinZei_2.Appearance = Appearance335
        Me.lblChihoRyuhoHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoRyuhoHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoRyuhoHojinZei_2.Location = New System.Drawing.Point(34, 247)
        Me.lblChihoRyuhoHojinZei_2.Name = "lblChihoRyuhoHojinZei_2"
        Me.lblChihoRyuhoHojinZei_2.Size = New System.Drawing.Size(181, 16)
        Me.lblChihoRyuhoHojinZei_2.TabIndex = 678
        Me.lblChihoRyuhoHojinZei_2.Text = "（54）"
        '
        'lblChihoShotokuHojinZei_2
        '
        Appearance334.TextHAlignAsString = "Center"
        Appearance334.TextVAlignAsString = "Top"
        Me.lblChihoShotokuHojinZei_2.Appearance = Appearance334
        Me.lblChihoShotokuHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShotokuHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShotokuHojinZei_2.Location = New System.Drawing.Point(34, 286)
        Me.lblChihoShotokuHojinZei_2.Name = "lblChihoShotokuHojinZei_2"
        Me.lblChihoShotokuHojinZei_2.Size = New System.Drawing.Size(181, 16)
        Me.lblChihoShotokuHojinZei_2.TabIndex = 681
        Me.lblChihoShotokuHojinZei_2.Text = "（31）＋（32）＋（33）"
        '
        'lblChihoShotokuHojinZei_1
        '
        Appearance336.TextVAlignAsString = "Bottom"
        Me.lblChihoShotokuHojinZei_1.Appearance = Appearance336
        Me.lblChihoShotokuHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoShotokuHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoShotokuHojinZei_1.JustifyFull = True
        Me.lblChihoShotokuHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChihoShotokuHojinZei_1.JustifyPaddingRight = 1
        Me.lblChihoShotokuHojinZei_1.Location = New System.Drawing.Point(34, 265)
        Me.lblChihoShotokuHojinZei_1.Name = "lblChihoShotokuHojinZei_1"
        Me.lblChihoShotokuHojinZei_1.Size = New System.Drawing.Size(181, 19)
        Me.lblChihoShotokuHojinZei_1.TabIndex = 680
        Me.lblChihoShotokuHojinZei_1.Text = "所得地方法人税額"

        '
        'lblChihoForeignZei_1
        '
        Appearance343.TextVAlignAsString = "Middle"
        Me.lblChihoForeignZei_1.Appearance = Appearance343
        Me.lblChihoForeignZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoForeignZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoForeignZei_1.JustifyFull = True
        Me.lblChihoForeignZei_1.JustifyPaddingLeft = 1
        Me.lblChihoForeignZei_1.JustifyPaddingRight = 1
        Me.lblChihoForeignZei_1.Location = New System.Drawing.Point(34, 417)
        Me.lblChihoForeignZei_1.Name = "lblChihoForeignZei_1"
        Me.lblChihoForeignZei_1.Size = New System.Drawing.Size(181, 19)
        Me.lblChihoForeignZei_1.TabIndex = 683
        Me.lblChihoForeignZei_1.Text = "外国税額の控除額"

        '
        'lblChihoSashihikiHojinZei_2
        '
        Appearance344.TextHAlignAsString = "Center"
        Appearance344.TextVAlignAsString = "Top"
        Me.lblChihoSashihikiHojinZei_2.Appearance = Appearance344
        Me.lblChihoSashihikiHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoSashihikiHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoSashihikiHojinZei_2.Location = New System.Drawing.Point(34, 479)
        Me.lblChihoSashihikiHojinZei_2.Name = "lblChihoSashihikiHojinZei_2"
        Me.lblChihoSashihikiHojinZei_2.Size = New System.Drawing.Size(181, 16)
        Me.lblChihoSashihikiHojinZei_2.TabIndex = 690
        Me.lblChihoSashihikiHojinZei_2.Text = "（34）－（35）－（36）－（37）"
        '
        'lblChihoChukanHojinZei_1
        '
        Appearance345.TextVAlignAsString = "Middle"
        Me.lblChihoChukanHojinZei_1.Appearance = Appearance345
        Me.lblChihoChukanHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoChukanHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoChukanHojinZei_1.JustifyFull = True
        Me.lblChihoChukanHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChihoChukanHojinZei_1.JustifyPaddingRight = 1
        Me.lblChihoChukanHojinZei_1.Location = New System.Drawing.Point(34, 506)
        Me.lblChihoChukanHojinZei_1.Name = "lblChihoChukanHojinZei_1"
        Me.lblChihoChukanHojinZei_1.Size = New System.Drawing.Size(181, 38)
        Me.lblChihoChukanHojinZei_1.TabIndex = 692
        Me.lblChihoChukanHojinZei_1.Text = "中間申告分の地方法人税額"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(28, 500)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine61.TabIndex = 718
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine166.LineWidth = 2
        Me.JalnorexLine166.Location = New System.Drawing.Point(0, 598)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(755, 2)
        Me.JalnorexLine166.TabIndex = 205
        Me.JalnorexLine166.TabStop = False
        '
        'lblShoriRan2
        '
        Appearance145.TextVAlignAsString = "Middle"
        Me.lblShoriRan2.Appearance = Appearance145
        Me.lblShoriRan2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoriRan2.Location = New System.Drawing.Point(415, 578)
        Me.lblShoriRan2.Name = "lblShoriRan2"
        Me.lblShoriRan2.Size = New System.Drawing.Size(104, 18)
        Me.lblShoriRan2.TabIndex = 254
        Me.lblShoriRan2.Text = "※税務署処理欄"
        '
        'RemainingAssetDisposalDateLabel2
        '
        Appearance281.TextVAlignAsString = "Top"
        Me.RemainingAssetDisposalDateLabel2.Appearance = Appearance281
        Me.RemainingAssetDisposalDateLabel2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RemainingAssetDisposalDateLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RemainingAssetDisposalDateLabel2.JustifyFull = True
        Me.RemainingAssetDisposalDateLabel2.JustifyPaddingLeft = 1
        Me.RemainingAssetDisposalDateLabel2.JustifyPaddingRight = 1
        Me.RemainingAssetDisposalDateLabel2.Location = New System.Drawing.Point(386, 357)
        Me.RemainingAssetDisposalDateLabel2.Name = "lblZanyoZaisamBumpaiDate_2"
        Me.RemainingAssetDisposalDateLabel2.Size = New System.Drawing.Size(194, 13)
        Me.RemainingAssetDisposalDateLabel2.TabIndex = 643
        Me.RemainingAssetDisposalDateLabel2.Text = "又は引渡しの日"
        '
        'RemainingAssetDisposalDateLabel1
        '
        Appearance295.TextVAlignAsString = "Bottom"
        Me.RemainingAssetDisposalDateLabel1.Appearance = Appearance295
        Me.RemainingAssetDisposalDateLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.RemainingAssetDisposalDateLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RemainingAssetDisposalDateLabel1.JustifyFull = True
        Me.RemainingAssetDisposalDateLabel1.JustifyPaddingLeft = 1
        Me.RemainingAssetDisposalDateLabel1.JustifyPaddingRight = 1
        Me.RemainingAssetDisposalDateLabel1.Location = New System.Drawing.Point(386, 341)
        Me.RemainingAssetDisposalDateLabel1.Name = "lblZanyoZaisamBumpaiDate_1"
        Me.RemainingAssetDisposalDateLabel1.Size = New System.Drawing.Size(194, 16)
        Me.RemainingAssetDisposalDateLabel1.TabIndex = 642
        Me.RemainingAssetDisposalDateLabel1.Text = "残余財産の最後の分配"
        '
        'lblKessanKakuteiDate
        '
        Appearance274.TextVAlignAsString = "Middle"
        Me.lblKessanKakuteiDate.Appearance = Appearance274
        Me.lblKessanKakuteiDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKessanKakuteiDate.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessanKakuteiDate.JustifyFull = True
        Me.lblKessanKakuteiDate.JustifyPaddingLeft = 1
        Me.lblKessanKakuteiDate.JustifyPaddingRight = 1
        Me.lblKessanKakuteiDate.Location = New System.Drawing.Point(581, 340)
        Me.lblKessanKakuteiDate.Name = "lblKessanKakuteiDate"
        Me.lblKessanKakuteiDate.Size = New System.Drawing.Size(161, 32)
        Me.lblKessanKakuteiDate.TabIndex = 636
        Me.lblKessanKakuteiDate.Text = "決算確定の日"
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine131.Location = New System.Drawing.Point(580, 340)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(1, 61)
        Me.JalnorexLine131.TabIndex = 717
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine122.Location = New System.Drawing.Point(384, 372)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(359, 1)
        Me.JalnorexLine122.TabIndex = 716
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine121.Location = New System.Drawing.Point(384, 339)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(359, 1)
        Me.JalnorexLine121.TabIndex = 715
        Me.JalnorexLine121.TabStop = False

        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine120.Location = New System.Drawing.Point(384, 400)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(359, 1)
        Me.JalnorexLine120.TabIndex = 714
        Me.JalnorexLine120.TabStop = False

        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine115.Location = New System.Drawing.Point(411, 0)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(1, 226)
        Me.JalnorexLine115.TabIndex = 706
        Me.JalnorexLine115.TabStop = False
        '
        'lblChihoKampuZei_2
        '
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Middle"
        Me.lblChihoKampuZei_2.Appearance = Appearance131
        Me.lblChihoKampuZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKampuZei_2.Location = New System.Drawing.Point(420, 190)
        Me.lblChihoKampuZei_2.Name = "lblChihoKampuZei_2"
        Me.lblChihoKampuZei_2.Size = New System.Drawing.Size(160, 15)
        Me.lblChihoKampuZei_2.TabIndex = 705
        Me.lblChihoKampuZei_2.Text = "（41）＋（42）"
        '
        'lblChihoKampuZei_1
        '
        Appearance586.TextVAlignAsString = "Middle"
        Me.lblChihoKampuZei_1.Appearance = Appearance586
        Me.lblChihoKampuZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKampuZei_1.JustifyFull = True
        Me.lblChihoKampuZei_1.JustifyPaddingLeft = 1
        Me.lblChihoKampuZei_1.JustifyPaddingRight = 1
        Me.lblChihoKampuZei_1.Location = New System.Drawing.Point(490, 170)
        Me.lblChihoKampuZei_1.Name = "lblChihoKampuZei_1"
        Me.lblChihoKampuZei_1.Size = New System.Drawing.Size(21, 15)
        Me.lblChihoKampuZei_1.TabIndex = 704
        Me.lblChihoKampuZei_1.Text = "計"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine114.Location = New System.Drawing.Point(384, 226)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(359, 1)
        Me.JalnorexLine114.TabIndex = 703
        Me.JalnorexLine114.TabStop = False
        '
        'lblChihoKakuteiHojinZei_3
        '
        Me.lblChihoKakuteiHojinZei_3.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_3.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_3.Location = New System.Drawing.Point(34, 579)
        Me.lblChihoKakuteiHojinZei_3.Name = "lblChihoKakuteiHojinZei_3"
        Me.lblChihoKakuteiHojinZei_3.Size = New System.Drawing.Size(64, 11)
        Me.lblChihoKakuteiHojinZei_3.TabIndex = 702
        Me.lblChihoKakuteiHojinZei_3.Text = "（38）－（39）"
        '
        'lblChihoKakuteiHojinZei_7
        '
        Me.lblChihoKakuteiHojinZei_7.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_7.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_7.Location = New System.Drawing.Point(106, 579)
        Me.lblChihoKakuteiHojinZei_7.Name = "lblChihoKakuteiHojinZei_7"
        Me.lblChihoKakuteiHojinZei_7.Size = New System.Drawing.Size(98, 11)
        Me.lblChihoKakuteiHojinZei_7.TabIndex = 701
        Me.lblChihoKakuteiHojinZei_7.Text = "場合は、（42）へ記入"
        '
        'lblChihoKakuteiHojinZei_6
        '
        Me.lblChihoKakuteiHojinZei_6.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_6.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_6.Location = New System.Drawing.Point(106, 568)
        Me.lblChihoKakuteiHojinZei_6.Name = "lblChihoKakuteiHojinZei_6"
        Me.lblChihoKakuteiHojinZei_6.Size = New System.Drawing.Size(98, 11)
        Me.lblChihoKakuteiHojinZei_6.TabIndex = 700
        Me.lblChihoKakuteiHojinZei_6.Text = "税額とし、マイナスの"
        '
        'lblChihoKakuteiHojinZei_5
        '
        Me.lblChihoKakuteiHojinZei_5.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_5.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_5.Location = New System.Drawing.Point(106, 557)
        Me.lblChihoKakuteiHojinZei_5.Name = "lblChihoKakuteiHojinZei_5"
        Me.lblChihoKakuteiHojinZei_5.Size = New System.Drawing.Size(98, 11)
        Me.lblChihoKakuteiHojinZei_5.TabIndex = 698
        Me.lblChihoKakuteiHojinZei_5.Text = "中間申告の場合はその"
        '
        'lblChihoKakuteiHojinZei_2
        '
        Me.lblChihoKakuteiHojinZei_2.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_2.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_2.Location = New System.Drawing.Point(34, 568)
        Me.lblChihoKakuteiHojinZei_2.Name = "lblChihoKakuteiHojinZei_2"
        Me.lblChihoKakuteiHojinZei_2.Size = New System.Drawing.Size(64, 11)
        Me.lblChihoKakuteiHojinZei_2.TabIndex = 697
        Me.lblChihoKakuteiHojinZei_2.Text = "地方法人税額"
        '
        'lblChihoKakuteiHojinZei_1
        '
        Me.lblChihoKakuteiHojinZei_1.BackColor_ = System.Drawing.Color.Empty
        Me.lblChihoKakuteiHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKakuteiHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoKakuteiHojinZei_1.JustifyFull = True
        Me.lblChihoKakuteiHojinZei_1.Location = New System.Drawing.Point(34, 557)
        Me.lblChihoKakuteiHojinZei_1.Name = "lblChihoKakuteiHojinZei_1"
        Me.lblChihoKakuteiHojinZei_1.Size = New System.Drawing.Size(64, 11)
        Me.lblChihoKakuteiHojinZei_1.TabIndex = 696
        Me.lblChihoKakuteiHojinZei_1.Text = "差引確定"
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine113.Location = New System.Drawing.Point(28, 549)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine113.TabIndex = 691
        Me.JalnorexLine113.TabStop = False
        '
        'lblChihoSashihikiHojinZei_1
        '
        Appearance337.TextVAlignAsString = "Bottom"
        Me.lblChihoSashihikiHojinZei_1.Appearance = Appearance337
        Me.lblChihoSashihikiHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoSashihikiHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoSashihikiHojinZei_1.JustifyFull = True
        Me.lblChihoSashihikiHojinZei_1.JustifyPaddingLeft = 1
        Me.lblChihoSashihikiHojinZei_1.JustifyPaddingRight = 1
        Me.lblChihoSashihikiHojinZei_1.Location = New System.Drawing.Point(34, 458)
        Me.lblChihoSashihikiHojinZei_1.Name = "lblChihoSashihikiHojinZei_1"
        Me.lblChihoSashihikiHojinZei_1.Size = New System.Drawing.Size(181, 19)
        Me.lblChihoSashihikiHojinZei_1.TabIndex = 689
        Me.lblChihoSashihikiHojinZei_1.Text = "差引地方法人税額"

        '
        'JalnorexLine112
        '
        Me.JalnorexLine112.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine112.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine112.Location = New System.Drawing.Point(28, 451)
        Me.JalnorexLine112.Name = "JalnorexLine112"
        Me.JalnorexLine112.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine112.TabIndex = 688
        Me.JalnorexLine112.TabStop = False
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine108.Location = New System.Drawing.Point(28, 302)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine108.TabIndex = 682
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(28, 263)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine103.TabIndex = 679
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(28, 185)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine99.TabIndex = 676
        Me.JalnorexLine99.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine96.Location = New System.Drawing.Point(28, 140)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine96.TabIndex = 673
        Me.JalnorexLine96.TabStop = False
        '
        'lblKijunHojinZei
        '
        Me.lblKijunHojinZei.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKijunHojinZei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKijunHojinZei.IsVertical = True
        Me.lblKijunHojinZei.Location = New System.Drawing.Point(62, 3)
        Me.lblKijunHojinZei.Name = "lblKijunHojinZei"
        Me.lblKijunHojinZei.Size = New System.Drawing.Size(25, 86)
        Me.lblKijunHojinZei.TabIndex = 669
        Me.lblKijunHojinZei.TabStop = False
        Me.lblKijunHojinZei.Text = "基準法人税額"
        Me.lblKijunHojinZei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblChihoKijunRyuhoHojinZei_2
        '
        Appearance338.TextVAlignAsString = "Top"
        Me.lblChihoKijunRyuhoHojinZei_2.Appearance = Appearance338
        Me.lblChihoKijunRyuhoHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoKijunRyuhoHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.lblChihoKijunRyuhoHojinZei_2.JustifyFull = True
        Me.lblChihoKijunRyuhoHojinZei_2.JustifyPaddingLeft = 1
        Me.lblChihoKijunRyuhoHojinZei_2.JustifyPaddingRight = 1
        Me.lblChihoKijunRyuhoHojinZei_2.Location = New System.Drawing.Point(89, 70)
        Me.lblChihoKijunRyuhoHojinZei_2.Name = "lblChihoKijunRyuhoHojinZei_2"
        Me.lblChihoKijunRyuhoHojinZei_2.Size = New System.Drawing.Size(126, 21)
        Me.lblChihoKijunRyuhoHojinZei_2.TabIndex = 667
        Me.lblChihoKijunRyuhoHojinZei_2.Text = "対する法人税額"

        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine92.Location = New System.Drawing.Point(60, 91)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(312, 1)
        Me.JalnorexLine92.TabIndex = 665
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine77.Location = New System.Drawing.Point(88, 0)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(1, 91)
        Me.JalnorexLine77.TabIndex = 663
        Me.JalnorexLine77.TabStop = False

    End Sub

End Class
