Partial Public Class frmHtsB16x10
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokiKurikoshiShohizeigakuNo
        '
        appearance97.TextHAlignAsString = "Center"
        appearance97.TextVAlignAsString = "Middle"
        Me.lblTokiKurikoshiShohizeigakuNo.Appearance = appearance97
        Me.lblTokiKurikoshiShohizeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKurikoshiShohizeigakuNo.Location = New System.Drawing.Point(674, 962)
        Me.lblTokiKurikoshiShohizeigakuNo.Name = "lblTokiKurikoshiShohizeigakuNo"
        Me.lblTokiKurikoshiShohizeigakuNo.Size = New System.Drawing.Size(22, 61)
        Me.lblTokiKurikoshiShohizeigakuNo.TabIndex = 1710
        Me.lblTokiKurikoshiShohizeigakuNo.Text = "19"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(437, 912)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(389, 1)
        Me.JalnorexLine35.TabIndex = 1709
        Me.JalnorexLine35.TabStop = False
        '
        'lblTokiSonkinSanyuGendogaku5
        '
        appearance98.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinSanyuGendogaku5.Appearance = appearance98
        Me.lblTokiSonkinSanyuGendogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinSanyuGendogaku5.JustifyFull = True
        Me.lblTokiSonkinSanyuGendogaku5.JustifyPaddingLeft = 1
        Me.lblTokiSonkinSanyuGendogaku5.JustifyPaddingRight = 1
        Me.lblTokiSonkinSanyuGendogaku5.Location = New System.Drawing.Point(119, 168)
        Me.lblTokiSonkinSanyuGendogaku5.Name = "lblTokiSonkinSanyuGendogaku5"
        Me.lblTokiSonkinSanyuGendogaku5.Size = New System.Drawing.Size(18, 16)
        Me.lblTokiSonkinSanyuGendogaku5.TabIndex = 1708
        Me.lblTokiSonkinSanyuGendogaku5.Text = "/2"
        '
        'txtKazeiUriageWariai
        '
        Me.txtKazeiUriageWariai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageWariai.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiUriageWariai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "", "", "", "")
        Me.txtKazeiUriageWariai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiUriageWariai.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "", "", "", "")
        Me.txtKazeiUriageWariai.Location = New System.Drawing.Point(296, 984)
        Me.txtKazeiUriageWariai.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtKazeiUriageWariai.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiUriageWariai.Name = "txtKazeiUriageWariai"
        Me.txtKazeiUriageWariai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKazeiUriageWariai.Size = New System.Drawing.Size(80, 21)
        Me.txtKazeiUriageWariai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiUriageWariai.TabIndex = 67
        Me.txtKazeiUriageWariai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiUriageWariai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiUriageWariai.Value = Nothing
        '
        'txtTokiKurikoshiShohizeigaku
        '
        Me.txtTokiKurikoshiShohizeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKurikoshiShohizeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKurikoshiShohizeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokiKurikoshiShohizeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKurikoshiShohizeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKurikoshiShohizeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKurikoshiShohizeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKurikoshiShohizeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiKurikoshiShohizeigaku.Location = New System.Drawing.Point(712, 984)
        Me.txtTokiKurikoshiShohizeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKurikoshiShohizeigaku.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKurikoshiShohizeigaku.Name = "txtTokiKurikoshiShohizeigaku"
        Me.txtTokiKurikoshiShohizeigaku.ReadOnly = True
        Me.txtTokiKurikoshiShohizeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTokiKurikoshiShohizeigaku.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiKurikoshiShohizeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKurikoshiShohizeigaku.TabIndex = 1706
        Me.txtTokiKurikoshiShohizeigaku.TabStop = False
        Me.txtTokiKurikoshiShohizeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKurikoshiShohizeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiKurikoshiShohizeigaku.Value = Nothing
        '
        'txtDojyo20perMimanKojoTaishogai
        '
        Me.txtDojyo20perMimanKojoTaishogai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojyo20perMimanKojoTaishogai.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtDojyo20perMimanKojoTaishogai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyo20perMimanKojoTaishogai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyo20perMimanKojoTaishogai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojyo20perMimanKojoTaishogai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyo20perMimanKojoTaishogai.Location = New System.Drawing.Point(712, 926)
        Me.txtDojyo20perMimanKojoTaishogai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojyo20perMimanKojoTaishogai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojyo20perMimanKojoTaishogai.Name = "txtDojyo20perMimanKojoTaishogai"
        Me.txtDojyo20perMimanKojoTaishogai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDojyo20perMimanKojoTaishogai.Size = New System.Drawing.Size(104, 21)
        Me.txtDojyo20perMimanKojoTaishogai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyo20perMimanKojoTaishogai.TabIndex = 72
        Me.txtDojyo20perMimanKojoTaishogai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDojyo20perMimanKojoTaishogai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDojyo20perMimanKojoTaishogai.Value = Nothing
        '
        'txtDojyoTanaoroshiKojoTaishogai
        '
        Me.txtDojyoTanaoroshiKojoTaishogai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojyoTanaoroshiKojoTaishogai.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtDojyoTanaoroshiKojoTaishogai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoTanaoroshiKojoTaishogai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoTanaoroshiKojoTaishogai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojyoTanaoroshiKojoTaishogai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoTanaoroshiKojoTaishogai.Location = New System.Drawing.Point(712, 830)
        Me.txtDojyoTanaoroshiKojoTaishogai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojyoTanaoroshiKojoTaishogai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojyoTanaoroshiKojoTaishogai.Name = "txtDojyoTanaoroshiKojoTaishogai"
        Me.txtDojyoTanaoroshiKojoTaishogai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDojyoTanaoroshiKojoTaishogai.Size = New System.Drawing.Size(104, 21)
        Me.txtDojyoTanaoroshiKojoTaishogai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoTanaoroshiKojoTaishogai.TabIndex = 70
        Me.txtDojyoTanaoroshiKojoTaishogai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDojyoTanaoroshiKojoTaishogai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDojyoTanaoroshiKojoTaishogai.Value = Nothing
        '
        'txtDojyo80perIjyoKojoTaishogai
        '
        Me.txtDojyo80perIjyoKojoTaishogai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojyo80perIjyoKojoTaishogai.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtDojyo80perIjyoKojoTaishogai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyo80perIjyoKojoTaishogai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyo80perIjyoKojoTaishogai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojyo80perIjyoKojoTaishogai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyo80perIjyoKojoTaishogai.Location = New System.Drawing.Point(712, 783)
        Me.txtDojyo80perIjyoKojoTaishogai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojyo80perIjyoKojoTaishogai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojyo80perIjyoKojoTaishogai.Name = "txtDojyo80perIjyoKojoTaishogai"
        Me.txtDojyo80perIjyoKojoTaishogai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDojyo80perIjyoKojoTaishogai.Size = New System.Drawing.Size(104, 21)
        Me.txtDojyo80perIjyoKojoTaishogai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyo80perIjyoKojoTaishogai.TabIndex = 69
        Me.txtDojyo80perIjyoKojoTaishogai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDojyo80perIjyoKojoTaishogai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDojyo80perIjyoKojoTaishogai.Value = Nothing
        '
        'YenUnitLabel14_1
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Middle"
        Me.YenUnitLabel14_1.Appearance = appearance99
        Me.YenUnitLabel14_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel14_1.Location = New System.Drawing.Point(800, 712)
        Me.YenUnitLabel14_1.Name = "lblEn14_1"
        Me.YenUnitLabel14_1.Size = New System.Drawing.Size(18, 16)
        Me.YenUnitLabel14_1.TabIndex = 1702
        Me.YenUnitLabel14_1.Text = "円"
        '
        'txtTokiSonkinSanyugaku
        '
        Me.txtTokiSonkinSanyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinSanyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtTokiSonkinSanyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinSanyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinSanyugaku.Location = New System.Drawing.Point(712, 728)
        Me.txtTokiSonkinSanyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinSanyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinSanyugaku.Name = "txtTokiSonkinSanyugaku"
        Me.txtTokiSonkinSanyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTokiSonkinSanyugaku.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinSanyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinSanyugaku.TabIndex = 68
        Me.txtTokiSonkinSanyugaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiSonkinSanyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiSonkinSanyugaku.Value = Nothing
        '
        'lblPar13_1
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblPar13_1.Appearance = appearance100
        Me.lblPar13_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPar13_1.Location = New System.Drawing.Point(384, 986)
        Me.lblPar13_1.Name = "lblPar13_1"
        Me.lblPar13_1.Size = New System.Drawing.Size(18, 16)
        Me.lblPar13_1.TabIndex = 1700
        Me.lblPar13_1.Text = "％"
        '
        'txtDojyoShisanKingaku
        '
        Me.txtDojyoShisanKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojyoShisanKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtDojyoShisanKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoShisanKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoShisanKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojyoShisanKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoShisanKingaku.Location = New System.Drawing.Point(296, 920)
        Me.txtDojyoShisanKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojyoShisanKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojyoShisanKingaku.Name = "txtDojyoShisanKingaku"
        Me.txtDojyoShisanKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDojyoShisanKingaku.Size = New System.Drawing.Size(104, 21)
        Me.txtDojyoShisanKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoShisanKingaku.TabIndex = 66
        Me.txtDojyoShisanKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDojyoShisanKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDojyoShisanKingaku.Value = Nothing
        '
        'txtDojyoShohizeiKojoTaishogai
        '
        Me.txtDojyoShohizeiKojoTaishogai.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDojyoShohizeiKojoTaishogai.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtDojyoShohizeiKojoTaishogai.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoShohizeiKojoTaishogai.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoShohizeiKojoTaishogai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDojyoShohizeiKojoTaishogai.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDojyoShohizeiKojoTaishogai.Location = New System.Drawing.Point(296, 856)
        Me.txtDojyoShohizeiKojoTaishogai.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDojyoShohizeiKojoTaishogai.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDojyoShohizeiKojoTaishogai.Name = "txtDojyoShohizeiKojoTaishogai"
        Me.txtDojyoShohizeiKojoTaishogai.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtDojyoShohizeiKojoTaishogai.Size = New System.Drawing.Size(104, 21)
        Me.txtDojyoShohizeiKojoTaishogai.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDojyoShohizeiKojoTaishogai.TabIndex = 65
        Me.txtDojyoShohizeiKojoTaishogai.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtDojyoShohizeiKojoTaishogai.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDojyoShohizeiKojoTaishogai.Value = Nothing
        '
        'txtKazeiShireZeigaku
        '
        Me.txtKazeiShireZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShireZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiShireZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShireZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShireZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiShireZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiShireZeigaku.Location = New System.Drawing.Point(296, 792)
        Me.txtKazeiShireZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiShireZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiShireZeigaku.Name = "txtKazeiShireZeigaku"
        Me.txtKazeiShireZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKazeiShireZeigaku.Size = New System.Drawing.Size(104, 21)
        Me.txtKazeiShireZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShireZeigaku.TabIndex = 64
        Me.txtKazeiShireZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiShireZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiShireZeigaku.Value = Nothing
        '
        'lblTokiKurikoshiShohizeigaku2
        '
        appearance101.TextVAlignAsString = "Middle"
        Me.lblTokiKurikoshiShohizeigaku2.Appearance = appearance101
        Me.lblTokiKurikoshiShohizeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKurikoshiShohizeigaku2.JustifyFull = True
        Me.lblTokiKurikoshiShohizeigaku2.Location = New System.Drawing.Point(418, 994)
        Me.lblTokiKurikoshiShohizeigaku2.Name = "lblTokiKurikoshiShohizeigaku2"
        Me.lblTokiKurikoshiShohizeigaku2.Size = New System.Drawing.Size(246, 21)
        Me.lblTokiKurikoshiShohizeigaku2.TabIndex = 1696
        Me.lblTokiKurikoshiShohizeigaku2.Text = "((12)-(15))又は((12)-(16)-(17)-(18))"
        '
        'lblTokiKurikoshiShohizeigaku1
        '
        appearance102.TextVAlignAsString = "Middle"
        Me.lblTokiKurikoshiShohizeigaku1.Appearance = appearance102
        Me.lblTokiKurikoshiShohizeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKurikoshiShohizeigaku1.JustifyFull = True
        Me.lblTokiKurikoshiShohizeigaku1.Location = New System.Drawing.Point(418, 974)
        Me.lblTokiKurikoshiShohizeigaku1.Name = "lblTokiKurikoshiShohizeigaku1"
        Me.lblTokiKurikoshiShohizeigaku1.Size = New System.Drawing.Size(246, 20)
        Me.lblTokiKurikoshiShohizeigaku1.TabIndex = 1695
        Me.lblTokiKurikoshiShohizeigaku1.Text = "当期の繰延消費税額等"
        '
        'lblDojyo20perMimanKojoTaishogai2
        '
        appearance103.TextVAlignAsString = "Middle"
        Me.lblDojyo20perMimanKojoTaishogai2.Appearance = appearance103
        Me.lblDojyo20perMimanKojoTaishogai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyo20perMimanKojoTaishogai2.Location = New System.Drawing.Point(440, 935)
        Me.lblDojyo20perMimanKojoTaishogai2.Name = "lblDojyo20perMimanKojoTaishogai2"
        Me.lblDojyo20perMimanKojoTaishogai2.Size = New System.Drawing.Size(226, 20)
        Me.lblDojyo20perMimanKojoTaishogai2.TabIndex = 1694
        Me.lblDojyo20perMimanKojoTaishogai2.Text = "円未満のものの合計額"
        '
        'lblDojyo20perMimanKojoTaishogai1
        '
        appearance104.TextVAlignAsString = "Middle"
        Me.lblDojyo20perMimanKojoTaishogai1.Appearance = appearance104
        Me.lblDojyo20perMimanKojoTaishogai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyo20perMimanKojoTaishogai1.JustifyFull = True
        Me.lblDojyo20perMimanKojoTaishogai1.Location = New System.Drawing.Point(440, 918)
        Me.lblDojyo20perMimanKojoTaishogai1.Name = "lblDojyo20perMimanKojoTaishogai1"
        Me.lblDojyo20perMimanKojoTaishogai1.Size = New System.Drawing.Size(226, 20)
        Me.lblDojyo20perMimanKojoTaishogai1.TabIndex = 1693
        Me.lblDojyo20perMimanKojoTaishogai1.Text = "資産に係る控除対象外消費税額等で20万"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(696, 704)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine34.TabIndex = 1692
        Me.JalnorexLine34.TabStop = False
        '
        'txtKazeiHyojyunShohiZeigaku
        '
        Me.txtKazeiHyojyunShohiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojyunShohiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtKazeiHyojyunShohiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojyunShohiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojyunShohiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojyunShohiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiHyojyunShohiZeigaku.Location = New System.Drawing.Point(296, 728)
        Me.txtKazeiHyojyunShohiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojyunShohiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojyunShohiZeigaku.Name = "txtKazeiHyojyunShohiZeigaku"
        Me.txtKazeiHyojyunShohiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKazeiHyojyunShohiZeigaku.Size = New System.Drawing.Size(104, 21)
        Me.txtKazeiHyojyunShohiZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojyunShohiZeigaku.TabIndex = 63
        Me.txtKazeiHyojyunShohiZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKazeiHyojyunShohiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKazeiHyojyunShohiZeigaku.Value = Nothing
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(672, 704)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine32.TabIndex = 1690
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(437, 864)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(389, 1)
        Me.JalnorexLine29.TabIndex = 1689
        Me.JalnorexLine29.TabStop = False
        '
        'lblDojyoTanaoroshiKojoTaishogai3
        '
        appearance105.TextVAlignAsString = "Middle"
        Me.lblDojyoTanaoroshiKojoTaishogai3.Appearance = appearance105
        Me.lblDojyoTanaoroshiKojoTaishogai3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyoTanaoroshiKojoTaishogai3.JustifyFull = True
        Me.lblDojyoTanaoroshiKojoTaishogai3.Location = New System.Drawing.Point(440, 874)
        Me.lblDojyoTanaoroshiKojoTaishogai3.Name = "lblDojyoTanaoroshiKojoTaishogai3"
        Me.lblDojyoTanaoroshiKojoTaishogai3.Size = New System.Drawing.Size(64, 20)
        Me.lblDojyoTanaoroshiKojoTaishogai3.TabIndex = 1688
        '
        'lblDojyoTanaoroshiKojoTaishogai2
        '
        appearance106.TextVAlignAsString = "Middle"
        Me.lblDojyoTanaoroshiKojoTaishogai2.Appearance = appearance106
        Me.lblDojyoTanaoroshiKojoTaishogai2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyoTanaoroshiKojoTaishogai2.Location = New System.Drawing.Point(440, 840)
        Me.lblDojyoTanaoroshiKojoTaishogai2.Name = "lblDojyoTanaoroshiKojoTaishogai2"
        Me.lblDojyoTanaoroshiKojoTaishogai2.Size = New System.Drawing.Size(226, 20)
        Me.lblDojyoTanaoroshiKojoTaishogai2.TabIndex = 1687
        Me.lblDojyoTanaoroshiKojoTaishogai2.Text = "資産に係るものの合計額"
        '
        'lblDojyoTanaoroshiKojoTaishogai1
        '
        appearance107.TextVAlignAsString = "Middle"
        Me.lblDojyoTanaoroshiKojoTaishogai1.Appearance = appearance107
        Me.lblDojyoTanaoroshiKojoTaishogai1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojyoTanaoroshiKojoTaishogai1.JustifyFull = True
        Me.lblDojyoTanaoroshiKojoTaishogai1.Location = New System.Drawing.Point(440, 823)
        Me.lblDojyoTanaoroshiKojoTaishogai1.Name = "lblDojyoTanaoroshiKojoTaishogai1"
        Me.lblDojyoTanaoroshiKojoTaishogai1.Size = New System.Drawing.Size(226, 20)
        Me.lblDojyoTanaoroshiKojoTaishogai1.TabIndex = 1686
        Me.lblDojyoTanaoroshiKojoTaishogai1.Text = "資産に係る控除対象外消費税額等で棚卸"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 960)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine25.TabIndex = 1685
        '
    End Sub

End Class
