Partial Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.lblKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei.Location = New System.Drawing.Point(743, 69)
        Me.lblKei.Name = "lblKei"
        Me.lblKei.Size = New System.Drawing.Size(20, 18)
        Me.lblKei.TabIndex = 2090
        Me.lblKei.Text = "計"
        '
        'lblTokuteiGyosekiRendoKyuyogakuEn7
        '
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.Location = New System.Drawing.Point(797, 165)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.Name = "lblTokuteiGyosekiRendoKyuyogakuEn7"
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.TabIndex = 2074
        Me.lblTokuteiGyosekiRendoKyuyogakuEn7.Text = "円"
        '
        'lblTokuteiGyosekiRendoKyuyogakuEn6
        '
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.Location = New System.Drawing.Point(671, 165)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.Name = "lblTokuteiGyosekiRendoKyuyogakuEn6"
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.TabIndex = 2073
        Me.lblTokuteiGyosekiRendoKyuyogakuEn6.Text = "円"
        '
        'lblTokuteiGyosekiRendoKyuyogakuEn5
        '
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.Location = New System.Drawing.Point(543, 165)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.Name = "lblTokuteiGyosekiRendoKyuyogakuEn5"
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.TabIndex = 2072
        Me.lblTokuteiGyosekiRendoKyuyogakuEn5.Text = "円"
        '
        'lblTokuteiGyosekiRendoKyuyogakuEn4
        '
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.Location = New System.Drawing.Point(416, 165)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.Name = "lblTokuteiGyosekiRendoKyuyogakuEn4"
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.TabIndex = 2071
        Me.lblTokuteiGyosekiRendoKyuyogakuEn4.Text = "円"
        '
        'lblTokuteiGyosekiRendoKyuyogakuEn3
        '
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.Location = New System.Drawing.Point(290, 165)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.Name = "lblTokuteiGyosekiRendoKyuyogakuEn3"
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.Size = New System.Drawing.Size(14, 14)
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.TabIndex = 2070
        Me.lblTokuteiGyosekiRendoKyuyogakuEn3.Text = "円"
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine44.Location = New System.Drawing.Point(686, 46)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine44.TabIndex = 2069
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine43.Location = New System.Drawing.Point(305, 46)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine43.TabIndex = 2068
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine42.Location = New System.Drawing.Point(558, 46)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine42.TabIndex = 2067
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine40.Location = New System.Drawing.Point(431, 47)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine40.TabIndex = 2066
        Me.JalnorexLine40.TabStop = False
        '
        'lblTokuteiGyosekiRendoKetteibi3
        '
        Me.lblTokuteiGyosekiRendoKetteibi3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoKetteibi3.Location = New System.Drawing.Point(6, 145)
        Me.lblTokuteiGyosekiRendoKetteibi3.Name = "lblTokuteiGyosekiRendoKetteibi3"
        Me.lblTokuteiGyosekiRendoKetteibi3.Size = New System.Drawing.Size(100, 12)
        Me.lblTokuteiGyosekiRendoKetteibi3.TabIndex = 2065
        Me.lblTokuteiGyosekiRendoKetteibi3.Text = "決定等をした日"
        '
        'lblTokuteiGyosekiRendoKetteibi2
        '
        Me.lblTokuteiGyosekiRendoKetteibi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoKetteibi2.Location = New System.Drawing.Point(6, 126)
        Me.lblTokuteiGyosekiRendoKetteibi2.Name = "lblTokuteiGyosekiRendoKetteibi2"
        Me.lblTokuteiGyosekiRendoKetteibi2.Size = New System.Drawing.Size(152, 13)
        Me.lblTokuteiGyosekiRendoKetteibi2.TabIndex = 2064
        Me.lblTokuteiGyosekiRendoKetteibi2.Text = "方法に係る報酬委員会の"
        '
        'lblTokuteiGyosekiRendoKetteibi1
        '
        Me.lblTokuteiGyosekiRendoKetteibi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoKetteibi1.Location = New System.Drawing.Point(6, 108)
        Me.lblTokuteiGyosekiRendoKetteibi1.Name = "lblTokuteiGyosekiRendoKetteibi1"
        Me.lblTokuteiGyosekiRendoKetteibi1.Size = New System.Drawing.Size(152, 17)
        Me.lblTokuteiGyosekiRendoKetteibi1.TabIndex = 2063
        Me.lblTokuteiGyosekiRendoKetteibi1.Text = "特定業績連動給与の算定"
        '
        'lblSonkinsannyugaku2
        '
        Me.lblSonkinsannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinsannyugaku2.Location = New System.Drawing.Point(6, 252)
        Me.lblSonkinsannyugaku2.Name = "lblSonkinsannyugaku2"
        Me.lblSonkinsannyugaku2.Size = New System.Drawing.Size(120, 17)
        Me.lblSonkinsannyugaku2.TabIndex = 2062
        Me.lblSonkinsannyugaku2.Text = "に算入した金額"
        '
        'lblTokuteiGyosekiRendoKyuyogaku1
        '
        Me.lblTokuteiGyosekiRendoKyuyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.TextHAlignAsString = "Center"
        Me.lblTokuteiGyosekiRendoKyuyogaku1.HotTrackAppearance = Appearance1
        Me.lblTokuteiGyosekiRendoKyuyogaku1.JustifyFull = True
        Me.lblTokuteiGyosekiRendoKyuyogaku1.Location = New System.Drawing.Point(3, 183)
        Me.lblTokuteiGyosekiRendoKyuyogaku1.Name = "lblTokuteiGyosekiRendoKyuyogaku1"
        Me.lblTokuteiGyosekiRendoKyuyogaku1.Size = New System.Drawing.Size(155, 17)
        Me.lblTokuteiGyosekiRendoKyuyogaku1.TabIndex = 2061
        Me.lblTokuteiGyosekiRendoKyuyogaku1.Text = "特定業績連動給与の額"
        '
        'lblSonkinsannyugaku1
        '
        Me.lblSonkinsannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinsannyugaku1.Location = New System.Drawing.Point(6, 232)
        Me.lblSonkinsannyugaku1.Name = "lblSonkinsannyugaku1"
        Me.lblSonkinsannyugaku1.Size = New System.Drawing.Size(148, 17)
        Me.lblSonkinsannyugaku1.TabIndex = 2060
        Me.lblSonkinsannyugaku1.Text = "同上のうち損金の額"
        '
        'lblTokuteiGyosekiRendoYakuinSimei2
        '
        Me.lblTokuteiGyosekiRendoYakuinSimei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoYakuinSimei2.Location = New System.Drawing.Point(6, 78)
        Me.lblTokuteiGyosekiRendoYakuinSimei2.Name = "lblTokuteiGyosekiRendoYakuinSimei2"
        Me.lblTokuteiGyosekiRendoYakuinSimei2.Size = New System.Drawing.Size(152, 16)
        Me.lblTokuteiGyosekiRendoYakuinSimei2.TabIndex = 2059
        Me.lblTokuteiGyosekiRendoYakuinSimei2.Text = "を受ける役員の氏名"
        '
        'lblTokuteiGyosekiRendoYakuinSimei1
        '
        Me.lblTokuteiGyosekiRendoYakuinSimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoYakuinSimei1.Location = New System.Drawing.Point(6, 59)
        Me.lblTokuteiGyosekiRendoYakuinSimei1.Name = "lblTokuteiGyosekiRendoYakuinSimei1"
        Me.lblTokuteiGyosekiRendoYakuinSimei1.Size = New System.Drawing.Size(152, 17)
        Me.lblTokuteiGyosekiRendoYakuinSimei1.TabIndex = 2058
        Me.lblTokuteiGyosekiRendoYakuinSimei1.Text = "特定業績連動給与の支給"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine41.Location = New System.Drawing.Point(1, 219)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(814, 1)
        Me.JalnorexLine41.TabIndex = 2057
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 163)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(813, 1)
        Me.JalnorexLine39.TabIndex = 2055
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine38.Location = New System.Drawing.Point(1, 101)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(813, 1)
        Me.JalnorexLine38.TabIndex = 2054
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine37.Location = New System.Drawing.Point(181, 48)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 231)
        Me.JalnorexLine37.TabIndex = 2053
        Me.JalnorexLine37.TabStop = False
        '
        'lblSonkinsannyugaku3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSonkinsannyugaku3.Appearance = Appearance3
        Me.lblSonkinsannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinsannyugaku3.Location = New System.Drawing.Point(159, 227)
        Me.lblSonkinsannyugaku3.Name = "lblSonkinsannyugaku3"
        Me.lblSonkinsannyugaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblSonkinsannyugaku3.TabIndex = 2052
        Me.lblSonkinsannyugaku3.Text = "31"
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine36.Location = New System.Drawing.Point(158, 46)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 234)
        Me.JalnorexLine36.TabIndex = 2051
        Me.JalnorexLine36.TabStop = False
        '
        'lblTokuteiGyosekiRendoKyuyogaku2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Appearance = Appearance4
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Location = New System.Drawing.Point(159, 169)
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Name = "lblTokuteiGyosekiRendoKyuyogaku2"
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblTokuteiGyosekiRendoKyuyogaku2.TabIndex = 2050
        Me.lblTokuteiGyosekiRendoKyuyogaku2.Text = "30"
        '
        'lblTokuteiGyosekiRendoKetteibi4
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteiGyosekiRendoKetteibi4.Appearance = Appearance5
        Me.lblTokuteiGyosekiRendoKetteibi4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoKetteibi4.Location = New System.Drawing.Point(160, 110)
        Me.lblTokuteiGyosekiRendoKetteibi4.Name = "lblTokuteiGyosekiRendoKetteibi4"
        Me.lblTokuteiGyosekiRendoKetteibi4.Size = New System.Drawing.Size(22, 46)
        Me.lblTokuteiGyosekiRendoKetteibi4.TabIndex = 2049
        Me.lblTokuteiGyosekiRendoKetteibi4.Text = "29"
        '
        'lblTokuteiGyosekiRendoYakuinSimei3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Appearance = Appearance6
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Location = New System.Drawing.Point(159, 52)
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Name = "lblTokuteiGyosekiRendoYakuinSimei3"
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Size = New System.Drawing.Size(22, 46)
        Me.lblTokuteiGyosekiRendoYakuinSimei3.TabIndex = 2048
        Me.lblTokuteiGyosekiRendoYakuinSimei3.Text = "28"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(2, 279)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine4.TabIndex = 1927
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 46)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(811, 2)
        Me.JalnorexLine33.TabIndex = 1926
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(813, 46)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 235)
        Me.JalnorexLine34.TabIndex = 2046
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Double
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 46)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(2, 235)
        Me.JalnorexLine35.TabIndex = 2047
        Me.JalnorexLine35.TabStop = False
        '
        'lblTokuteigyosekiTitle
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTokuteigyosekiTitle.Appearance = Appearance2
        Me.lblTokuteigyosekiTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTokuteigyosekiTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTokuteigyosekiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteigyosekiTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTokuteigyosekiTitle.Name = "lblTokuteigyosekiTitle"
        Me.lblTokuteigyosekiTitle.Size = New System.Drawing.Size(815, 46)
        Me.lblTokuteigyosekiTitle.TabIndex = 5
        Me.lblTokuteigyosekiTitle.Text = "Ⅳ　特定業績連動給与の損金算入に関する明細書"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Framework.UI.JalnorexLine.LineTypes.EmptySingle
        Me.JalnorexLine80.Location = New System.Drawing.Point(686, 101)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(129, 62)
        Me.JalnorexLine80.TabIndex = 2089
        Me.JalnorexLine80.TabStop = False
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance13.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance13
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 125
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
        Me.lblKoteiGuide.TabIndex = 127
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'TaxDeductionLimitForm2
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsB10x08"
        Me.ReportClassName = New String() {"HtsB10x08Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlMain.ResumeLayout(False)
        Me.pnlNogyo.ResumeLayout(False)
        CType(Me.txtNogyoTokuKojoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKojoGenkaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoKojoShuekiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoJotoGenkaTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoJotoKeihiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNogyoJotoGenkaGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTokuteiKikin.ResumeLayout(False)
        Me.dgdTokuteiKikin.ResumeLayout(False)
        CType(Me.shtTokuteiKikin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShaho.ResumeLayout(False)
        CType(Me.txtSonkinKeihiTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinKeihi4000OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinKeihi3000OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinKeihi2500OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinKeihi2500Gaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinShunyuTotalGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinShunyu4000OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinShunyu3000OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinShunyu2500OverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinShunyu2500Gaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoSonkinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoSonkinShahoKeihiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoSonkinKeihiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoSonkinLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoShinryoShahoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShahoShinryoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTokuteiMeisai.ResumeLayout(False)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
