Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim AppearanceBaseFocus As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceBaseFocus2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceBaseFocus3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.TabIndex = 46
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Value = Nothing
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Location = New System.Drawing.Point(404, 64)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Name = "txtSangyoKyosoryokuHandotaiJigyonendoTo3"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.TabIndex = 44
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3.Year = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Location = New System.Drawing.Point(262, 64)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Name = "txtSangyoKyosoryokuHandotaiJigyonendoFrom3"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.TabIndex = 43
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3.Year = 0
        AppearanceBaseFocus.TextHAlignAsString = "Center"
        AppearanceBaseFocus.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiHakei3.Appearance = AppearanceBaseFocus
        Me.lblSangyoKyosoryokuHandotaiHakei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiHakei3.Location = New System.Drawing.Point(384, 70)
        Me.lblSangyoKyosoryokuHandotaiHakei3.Name = "lblSangyoKyosoryokuHandotaiHakei3"
        Me.lblSangyoKyosoryokuHandotaiHakei3.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuHandotaiHakei3.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotaiHakei3.Text = "～"
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Location = New System.Drawing.Point(551, 34)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Name = "txtSangyoKyosoryokuHandotaiKojoKanogaku2"
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.TabIndex = 41
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2.Value = Nothing
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Location = New System.Drawing.Point(691, 34)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Name = "txtSangyoKyosoryokuHandotaiChokaKoseigaku2"
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.TabIndex = 42
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2.Value = Nothing
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Location = New System.Drawing.Point(404, 34)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Name = "txtSangyoKyosoryokuHandotaiJigyonendoTo2"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.TabIndex = 40
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2.Year = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Location = New System.Drawing.Point(262, 34)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Name = "txtSangyoKyosoryokuHandotaiJigyonendoFrom2"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.TabIndex = 39
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2.Year = 0
        AppearanceBaseFocus2.TextHAlignAsString = "Center"
        AppearanceBaseFocus2.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiHakei2.Appearance = AppearanceBaseFocus2
        Me.lblSangyoKyosoryokuHandotaiHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiHakei2.Location = New System.Drawing.Point(384, 40)
        Me.lblSangyoKyosoryokuHandotaiHakei2.Name = "lblSangyoKyosoryokuHandotaiHakei2"
        Me.lblSangyoKyosoryokuHandotaiHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuHandotaiHakei2.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotaiHakei2.Text = "～"
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine25.Location = New System.Drawing.Point(255, 90)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine26.Location = New System.Drawing.Point(255, 60)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine27.Location = New System.Drawing.Point(255, 30)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine29.Location = New System.Drawing.Point(546, -1)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine30.Location = New System.Drawing.Point(523, 0)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine30.TabIndex = 0
        Me.JalnorexLine30.TabStop = False
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Location = New System.Drawing.Point(551, 4)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Name = "txtSangyoKyosoryokuHandotaiKojoKanogaku1"
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.TabIndex = 37
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1.Value = Nothing
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Location = New System.Drawing.Point(691, 4)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Name = "txtSangyoKyosoryokuHandotaiChokaKoseigaku1"
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.TabIndex = 38
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1.Value = Nothing
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Location = New System.Drawing.Point(404, 4)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Name = "txtSangyoKyosoryokuHandotaiJigyonendoTo1"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.TabIndex = 36
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1.Year = 0
        AppearanceBaseFocus3.TextHAlignAsString = "Center"
        AppearanceBaseFocus3.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiHakei1.Appearance = AppearanceBaseFocus3
        Me.lblSangyoKyosoryokuHandotaiHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiHakei1.Location = New System.Drawing.Point(384, 10)
        Me.lblSangyoKyosoryokuHandotaiHakei1.Name = "lblSangyoKyosoryokuHandotaiHakei1"
        Me.lblSangyoKyosoryokuHandotaiHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuHandotaiHakei1.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotaiHakei1.Text = "～"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.ButtonWidth = 10
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Day = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Era = "令和"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.EraNumber = 5
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.EraSetting = True
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Location = New System.Drawing.Point(262, 4)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Month = 0
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Name = "txtSangyoKyosoryokuHandotaiJigyonendoFrom1"
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.TabIndex = 35
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1.Year = 0
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine31.Location = New System.Drawing.Point(255, 0)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 140)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(2, 140)
        Me.JalnorexLine33.TabIndex = 0
        Me.JalnorexLine33.TabStop = False
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine34.TabIndex = 0
        Me.JalnorexLine34.TabStop = False
        '
        'pnlKyuyoUpSpecialKojogaku
        '
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoChokaKoseigakuZenkiKei)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogakuZenkiKei)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku4)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku4)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo4)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom4)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoChokaKoseigaku2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoKanogaku2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductibleAmount1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoTo1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.txtKyuyoUpKojoJigyonendoFrom1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductionLabel10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine53)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductionLabel9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductionLabel8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductionLabel7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.SalaryIncreaseDeductionLabel6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine49)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine50)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine51)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine52)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoUpKojoHakei5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine22)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoKanogakuZenkiKeiNo)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.pnlKyuyoUpSpecialKojogakuTitle2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.pnlKyuyoUpSpecialKojogakuTitle1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoKanogakuZenkiKei2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoKanogakuZenkiKei1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoUpKojoHakei4)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoUpKojoHakei3)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoUpKojoHakei2)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine5)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.lblKyuyoUpKojoHakei1)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine12)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine13)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine16)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKyuyoUpSpecialKojogaku.Controls.Add(Me.JalnorexLine54)
        Me.pnlKyuyoUpSpecialKojogaku.Location = New System.Drawing.Point(0, 413)
        Me.pnlKyuyoUpSpecialKojogaku.Name = "pnlKyuyoUpSpecialKojogaku"
        Me.pnlKyuyoUpSpecialKojogaku.Size = New System.Drawing.Size(824, 360)
        Me.pnlKyuyoUpSpecialKojogaku.TabIndex = 35
        '
        'txtKyuyoChokaKoseigakuZenkiKei
        '
        Me.txtKyuyoChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtKyuyoChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 327)
        Me.txtKyuyoChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoChokaKoseigakuZenkiKei.Name = "txtKyuyoChokaKoseigakuZenkiKei"
        Me.txtKyuyoChokaKoseigakuZenkiKei.ReadOnly = True
    End Sub

End Class
