Partial Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine36
        '
        JalnorexLine36.TabIndex = 0
        JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine37.Location = New System.Drawing.Point(255, 60)
        JalnorexLine37.Name = "JalnorexLine37"
        JalnorexLine37.Size = New System.Drawing.Size(567, 1)
        JalnorexLine37.TabIndex = 0
        JalnorexLine37.TabStop = False
        '
        'JalnorexLine38
        '
        JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine38.Location = New System.Drawing.Point(255, 30)
        JalnorexLine38.Name = "JalnorexLine38"
        JalnorexLine38.Size = New System.Drawing.Size(567, 1)
        JalnorexLine38.TabIndex = 0
        JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine39.Location = New System.Drawing.Point(546, -1)
        JalnorexLine39.Name = "JalnorexLine39"
        JalnorexLine39.Size = New System.Drawing.Size(1, 171)
        JalnorexLine39.TabIndex = 0
        JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine40.Location = New System.Drawing.Point(523, 0)
        JalnorexLine40.Name = "JalnorexLine40"
        JalnorexLine40.Size = New System.Drawing.Size(1, 171)
        JalnorexLine40.TabIndex = 0
        JalnorexLine40.TabStop = False
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogaku1
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Location = New System.Drawing.Point(551, 4)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Name = "txtSangyoKyosoryokuTokuteiKojoKanogaku1"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.TabIndex = 49
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiKojoKanogaku1.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigaku1
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Location = New System.Drawing.Point(691, 4)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigaku1"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.TabIndex = 50
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigaku1.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoTo1
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Location = New System.Drawing.Point(404, 4)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Name = "txtSangyoKyosoryokuTokuteiJigyonendoTo1"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.TabIndex = 48
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoTo1.Year = 0
        '
        'lblSangyoKyosoryokuTokuteiHakei1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuTokuteiHakei1.Appearance = Appearance26
        Me.lblSangyoKyosoryokuTokuteiHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiHakei1.Location = New System.Drawing.Point(384, 10)
        Me.lblSangyoKyosoryokuTokuteiHakei1.Name = "lblSangyoKyosoryokuTokuteiHakei1"
        Me.lblSangyoKyosoryokuTokuteiHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblSangyoKyosoryokuTokuteiHakei1.TabIndex = 0
        Me.lblSangyoKyosoryokuTokuteiHakei1.Text = "～"
        '
        'txtSangyoKyosoryokuTokuteiJigyonendoFrom1
        '
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.ButtonWidth = 10
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Day = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Era = "令和"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.EraNumber = 5
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.EraSetting = True
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Location = New System.Drawing.Point(262, 4)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Month = 0
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Name = "txtSangyoKyosoryokuTokuteiJigyonendoFrom1"
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Size = New System.Drawing.Size(114, 23)
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.TabIndex = 47
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Value = New Date(CType(0, Long))
        Me.txtSangyoKyosoryokuTokuteiJigyonendoFrom1.Year = 0
        '
        'JalnorexLine42
        '
        JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine42.Location = New System.Drawing.Point(255, 0)
        JalnorexLine42.Name = "JalnorexLine42"
        JalnorexLine42.Size = New System.Drawing.Size(1, 171)
        JalnorexLine42.TabIndex = 0
        JalnorexLine42.TabStop = False
        '
        'JalnorexLine45
        '
        JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine45.LineWidth = 2
        JalnorexLine45.Location = New System.Drawing.Point(822, 0)
        JalnorexLine45.Name = "JalnorexLine45"
        JalnorexLine45.Size = New System.Drawing.Size(2, 170)
        JalnorexLine45.TabIndex = 0
        JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine46.LineWidth = 2
        JalnorexLine46.Location = New System.Drawing.Point(0, 0)
        JalnorexLine46.Name = "JalnorexLine46"
        JalnorexLine46.Size = New System.Drawing.Size(2, 170)
        JalnorexLine46.TabIndex = 0
        JalnorexLine46.TabStop = False
        '
        'JalnorexLine47
        '
        JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine47.Location = New System.Drawing.Point(1, 0)
        JalnorexLine47.Name = "JalnorexLine47"
        JalnorexLine47.Size = New System.Drawing.Size(821, 1)
        JalnorexLine47.TabIndex = 0
        JalnorexLine47.TabStop = False
        '
        'pnlSangyoKyosoryokuHandotai
        '
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiNo4)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotai3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotai2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine23)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiNo2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiNo3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiNo1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotai1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiGokei2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiGokei1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiHakei3)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiHakei2)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine25)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine26)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine27)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine29)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine30)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiKojoKanogaku1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoTo1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.lblSangyoKyosoryokuHandotaiHakei1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.txtSangyoKyosoryokuHandotaiJigyonendoFrom1)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine31)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine32)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine33)
        Me.pnlSangyoKyosoryokuHandotai.Controls.Add(Me.JalnorexLine34)
        Me.pnlSangyoKyosoryokuHandotai.Location = New System.Drawing.Point(0, 767)
        Me.pnlSangyoKyosoryokuHandotai.Name = "pnlSangyoKyosoryokuHandotai"
        Me.pnlSangyoKyosoryokuHandotai.Size = New System.Drawing.Size(824, 140)
        Me.pnlSangyoKyosoryokuHandotai.TabIndex = 36
        '
        'lblSangyoKyosoryokuHandotaiNo4
        '
        Me.lblSangyoKyosoryokuHandotaiNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiNo4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuHandotaiNo4.IsEllipse = True
        Me.lblSangyoKyosoryokuHandotaiNo4.Location = New System.Drawing.Point(528, 105)
        Me.lblSangyoKyosoryokuHandotaiNo4.Name = "lblSangyoKyosoryokuHandotaiNo4"
        Me.lblSangyoKyosoryokuHandotaiNo4.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuHandotaiNo4.TabIndex = 2307
        Me.lblSangyoKyosoryokuHandotaiNo4.TabStop = False
        Me.lblSangyoKyosoryokuHandotaiNo4.Text = "21"
        Me.lblSangyoKyosoryokuHandotaiNo4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuHandotai3
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotai3.Appearance = Appearance29
        Me.lblSangyoKyosoryokuHandotai3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuHandotai3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotai3.JustifyFull = True
        Me.lblSangyoKyosoryokuHandotai3.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuHandotai3.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuHandotai3.Location = New System.Drawing.Point(6, 77)
        Me.lblSangyoKyosoryokuHandotai3.Name = "lblSangyoKyosoryokuHandotai3"
        Me.lblSangyoKyosoryokuHandotai3.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuHandotai3.TabIndex = 2102
        Me.lblSangyoKyosoryokuHandotai3.Text = "取得した場合の法人税額の特別控除"
        '
        'lblSangyoKyosoryokuHandotai2
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotai2.Appearance = Appearance30
        Me.lblSangyoKyosoryokuHandotai2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuHandotai2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotai2.JustifyFull = True
        Me.lblSangyoKyosoryokuHandotai2.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuHandotai2.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuHandotai2.Location = New System.Drawing.Point(6, 58)
        Me.lblSangyoKyosoryokuHandotai2.Name = "lblSangyoKyosoryokuHandotai2"
        Me.lblSangyoKyosoryokuHandotai2.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuHandotai2.TabIndex = 2099
        Me.lblSangyoKyosoryokuHandotai2.Text = "資産のうち半導体生産用資産を"
        '
        'JalnorexLine23
        '
        JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        JalnorexLine23.Location = New System.Drawing.Point(684, 0)
        JalnorexLine23.Name = "JalnorexLine23"
        JalnorexLine23.Size = New System.Drawing.Size(1, 140)
        JalnorexLine23.TabIndex = 2098
        JalnorexLine23.TabStop = False
        '
        'lblSangyoKyosoryokuHandotaiNo2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiNo2.Appearance = Appearance31
        Me.lblSangyoKyosoryokuHandotaiNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiNo2.Location = New System.Drawing.Point(525, 32)
        Me.lblSangyoKyosoryokuHandotaiNo2.Name = "lblSangyoKyosoryokuHandotaiNo2"
        Me.lblSangyoKyosoryokuHandotaiNo2.Size = New System.Drawing.Size(20, 28)
        Me.lblSangyoKyosoryokuHandotaiNo2.TabIndex = 2097
        Me.lblSangyoKyosoryokuHandotaiNo2.Text = "⑲"
        '
        'lblSangyoKyosoryokuHandotaiNo3
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiNo3.Appearance = Appearance35
        Me.lblSangyoKyosoryokuHandotaiNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiNo3.Location = New System.Drawing.Point(525, 62)
        Me.lblSangyoKyosoryokuHandotaiNo3.Name = "lblSangyoKyosoryokuHandotaiNo3"
        Me.lblSangyoKyosoryokuHandotaiNo3.Size = New System.Drawing.Size(20, 28)
        Me.lblSangyoKyosoryokuHandotaiNo3.TabIndex = 2096
        Me.lblSangyoKyosoryokuHandotaiNo3.Text = "⑳"
        '
        'lblSangyoKyosoryokuHandotaiNo1
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiNo1.Appearance = Appearance36
        Me.lblSangyoKyosoryokuHandotaiNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiNo1.Location = New System.Drawing.Point(525, 2)
        Me.lblSangyoKyosoryokuHandotaiNo1.Name = "lblSangyoKyosoryokuHandotaiNo1"
        Me.lblSangyoKyosoryokuHandotaiNo1.Size = New System.Drawing.Size(20, 28)
        Me.lblSangyoKyosoryokuHandotaiNo1.TabIndex = 2095
        Me.lblSangyoKyosoryokuHandotaiNo1.Text = "⑱"
        '
        'lblSangyoKyosoryokuHandotai1
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotai1.Appearance = Appearance37
        Me.lblSangyoKyosoryokuHandotai1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSangyoKyosoryokuHandotai1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotai1.JustifyFull = True
        Me.lblSangyoKyosoryokuHandotai1.JustifyPaddingLeft = 5
        Me.lblSangyoKyosoryokuHandotai1.JustifyPaddingRight = 5
        Me.lblSangyoKyosoryokuHandotai1.Location = New System.Drawing.Point(6, 38)
        Me.lblSangyoKyosoryokuHandotai1.Name = "lblSangyoKyosoryokuHandotai1"
        Me.lblSangyoKyosoryokuHandotai1.Size = New System.Drawing.Size(244, 22)
        Me.lblSangyoKyosoryokuHandotai1.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotai1.Text = "産業競争力基盤強化商品生産用"
        '
        'lblSangyoKyosoryokuHandotaiGokei2
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiGokei2.Appearance = Appearance38
        Me.lblSangyoKyosoryokuHandotaiGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuHandotaiGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiGokei2.Location = New System.Drawing.Point(550, 94)
        Me.lblSangyoKyosoryokuHandotaiGokei2.Name = "lblSangyoKyosoryokuHandotaiGokei2"
        Me.lblSangyoKyosoryokuHandotaiGokei2.Size = New System.Drawing.Size(122, 12)
        Me.lblSangyoKyosoryokuHandotaiGokei2.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotaiGokei2.Text = "別表六(二十七)｢21」"
        '
        'txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei
        '
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 107)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Name = "txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei"
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei
        '
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 107)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Name = "txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei"
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblSangyoKyosoryokuHandotaiGokei1
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuHandotaiGokei1.Appearance = Appearance39
        Me.lblSangyoKyosoryokuHandotaiGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiGokei1.Location = New System.Drawing.Point(257, 93)
        Me.lblSangyoKyosoryokuHandotaiGokei1.Name = "lblSangyoKyosoryokuHandotaiGokei1"
        Me.lblSangyoKyosoryokuHandotaiGokei1.Size = New System.Drawing.Size(265, 41)
        Me.lblSangyoKyosoryokuHandotaiGokei1.TabIndex = 0
        Me.lblSangyoKyosoryokuHandotaiGokei1.Text = "計"
        '
        'txtSangyoKyosoryokuHandotaiKojoKanogaku3
        '
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Location = New System.Drawing.Point(551, 64)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Name = "txtSangyoKyosoryokuHandotaiKojoKanogaku3"
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.TabIndex = 45
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSangyoKyosoryokuHandotaiKojoKanogaku3.Value = Nothing
        '
        'txtSangyoKyosoryokuHandotaiChokaKoseigaku3
        '
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Location = New System.Drawing.Point(691, 64)
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiChokaKoseigaku3.Name = "txtSangyoKyosoryokuHandotaiChokaKoseigaku3"
    End Sub

End Class
