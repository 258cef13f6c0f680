Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06x05x03
    Inherits Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance365 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKigyoNenkinKakoSaimuHaraiGaku
        '
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Location = New System.Drawing.Point(662, 997)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Name = "txtKigyoNenkinKakoSaimuHaraiGaku"
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.TabIndex = 19
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKigyoNenkinKakoSaimuHaraiGaku.Value = Nothing
        '
        'lblMaru9
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblMaru9.Appearance = appearance9
        Me.lblMaru9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru9.JustifyFull = True
        Me.lblMaru9.Location = New System.Drawing.Point(640, 1338)
        Me.lblMaru9.Name = "lblMaru9"
        Me.lblMaru9.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru9.TabIndex = 922
        Me.lblMaru9.Text = "⑨"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine35.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine35.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine35.Location = New System.Drawing.Point(247, 670)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 550)
        Me.JalnorexLine35.TabIndex = 838
        Me.JalnorexLine35.TabStop = False
        '
        'linHouShuKyuyo
        '
        Me.linHouShuKyuyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linHouShuKyuyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linHouShuKyuyo.LineType = JalnorexLine.LineTypes.Vertical
        Me.linHouShuKyuyo.LineWidth = 2
        Me.linHouShuKyuyo.Location = New System.Drawing.Point(0, 0)
        Me.linHouShuKyuyo.Name = "linHouShuKyuyo"
        Me.linHouShuKyuyo.Size = New System.Drawing.Size(2, 1524)
        Me.linHouShuKyuyo.TabIndex = 87
        Me.linHouShuKyuyo.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine4.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 1523)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(397, 2)
        Me.JalnorexLine4.TabIndex = 996
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine5.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(397, 1470)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(414, 2)
        Me.JalnorexLine5.TabIndex = 997
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine6.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(396, 1471)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 54)
        Me.JalnorexLine6.TabIndex = 998
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(646, 470)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 146)
        Me.JalnorexLine8.TabIndex = 623
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine27.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(396, 670)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 550)
        Me.JalnorexLine27.TabIndex = 816
        Me.JalnorexLine27.TabStop = False
        '
        'txtTekikakuTaishokuNennkinGaku
        '
        Me.txtTekikakuTaishokuNennkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTekikakuTaishokuNennkinGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTekikakuTaishokuNennkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuTaishokuNennkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuTaishokuNennkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekikakuTaishokuNennkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTekikakuTaishokuNennkinGaku.Location = New System.Drawing.Point(250, 1147)
        Me.txtTekikakuTaishokuNennkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTekikakuTaishokuNennkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTekikakuTaishokuNennkinGaku.Name = "txtTekikakuTaishokuNennkinGaku"
        Me.txtTekikakuTaishokuNennkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTekikakuTaishokuNennkinGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtTekikakuTaishokuNennkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTekikakuTaishokuNennkinGaku.TabIndex = 12
        Me.txtTekikakuTaishokuNennkinGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTekikakuTaishokuNennkinGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTekikakuTaishokuNennkinGaku.Value = Nothing
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine42.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine42.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(396, 1270)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 208)
        Me.JalnorexLine42.TabIndex = 906
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine3.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(1, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(809, 2)
        Me.JalnorexLine3.TabIndex = 995
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine2.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(810, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1472)
        Me.JalnorexLine2.TabIndex = 994
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLabel1
        '
        appearance365.TextHAlignAsString = "Right"
        appearance365.TextVAlignAsString = "Middle"
        Me.JalnorexLabel1.Appearance = appearance365
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(400, 1474)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(410, Me.LineHeight)
        Me.JalnorexLabel1.TabIndex = 999
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine9.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 1120)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine9.TabIndex = 1000
        Me.JalnorexLine9.TabStop = False
        '
        'pnlBase
        '
        Me.pnlBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.txtKojinNenkinGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine10)
        Me.pnlBase.Controls.Add(Me.lblKojinNenkinGaku)
        Me.pnlBase.Controls.Add(Me.lblKojinNenkinGakuNo)
        Me.pnlBase.Controls.Add(Me.JalnorexLine9)
        Me.pnlBase.Controls.Add(Me.JalnorexLabel1)
        Me.pnlBase.Controls.Add(Me.JalnorexLine2)
        Me.pnlBase.Controls.Add(Me.JalnorexLine3)
        Me.pnlBase.Controls.Add(Me.JalnorexLine42)
        Me.pnlBase.Controls.Add(Me.txtTekikakuTaishokuNennkinGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine27)
        Me.pnlBase.Controls.Add(Me.JalnorexLine8)
        Me.pnlBase.Controls.Add(Me.JalnorexLine6)
        Me.pnlBase.Controls.Add(Me.JalnorexLine5)
        Me.pnlBase.Controls.Add(Me.JalnorexLine4)
        Me.pnlBase.Controls.Add(Me.linHouShuKyuyo)
        Me.pnlBase.Controls.Add(Me.JalnorexLine35)
        Me.pnlBase.Controls.Add(Me.lblMaru9)
        Me.pnlBase.Controls.Add(Me.txtKigyoNenkinKakoSaimuHaraiGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine38)
        Me.pnlBase.Controls.Add(Me.JalnorexLine37)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKakoSaimuHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKakoSaimuHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.JalnorexLine32)
        Me.pnlBase.Controls.Add(Me.JalnorexLine7)
        Me.pnlBase.Controls.Add(Me.dgdYakuinShiyoninKyuyo)
        Me.pnlBase.Controls.Add(Me.JalnorexLine28)
        Me.pnlBase.Controls.Add(Me.JalnorexLine29)
        Me.pnlBase.Controls.Add(Me.JalnorexLine24)
        Me.pnlBase.Controls.Add(Me.JalnorexLine26)
        Me.pnlBase.Controls.Add(Me.txtHoshuKyuyoTotal)
        Me.pnlBase.Controls.Add(Me.JalnorexLine45)
        Me.pnlBase.Controls.Add(Me.txtRodoshaShiharaiTotal)
        Me.pnlBase.Controls.Add(Me.txtRodoHakenmotoShiharaiTotal)
        Me.pnlBase.Controls.Add(Me.JalnorexLine52)
        Me.pnlBase.Controls.Add(Me.JalnorexLine50)
        Me.pnlBase.Controls.Add(Me.NoteLabel7)
        Me.pnlBase.Controls.Add(Me.NoteLabel6)
        Me.pnlBase.Controls.Add(Me.NoteLabel5)
        Me.pnlBase.Controls.Add(Me.txtKakekinTotal)
        Me.pnlBase.Controls.Add(Me.NoteLabel2)
        Me.pnlBase.Controls.Add(Me.txtSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.NoteLabel4)
        Me.pnlBase.Controls.Add(Me.txtHaraiTotal)
        Me.pnlBase.Controls.Add(Me.NoteLabel3)
        Me.pnlBase.Controls.Add(Me.txtKyuyoSubTotal)
        Me.pnlBase.Controls.Add(Me.NoteLabel1)
        Me.pnlBase.Controls.Add(Me.txtKigyoNenkinKobetsuHaraiGaku)
        Me.pnlBase.Controls.Add(Me.txtTekikakuNenkinRyuhoIkanGaku)
        Me.pnlBase.Controls.Add(Me.txtTokuteiTaishokuKyosaiHaraiGaku)
        Me.pnlBase.Controls.Add(Me.txtTekikakuNenkinHaraiGaku)
        Me.pnlBase.Controls.Add(Me.txtKakuteiKyufuKigyoNenkinHaraiGaku)
        Me.pnlBase.Controls.Add(Me.txtKoseiKikinHaraiGaku)
        Me.pnlBase.Controls.Add(Me.lblKakekinTotal)
        Me.pnlBase.Controls.Add(Me.lblMaru4)
        Me.pnlBase.Controls.Add(Me.txtKyuyoSubShokei)
        Me.pnlBase.Controls.Add(Me.txtKoseiKikinFutanGaku)
        Me.pnlBase.Controls.Add(Me.txtRodoHakenmotoShiharaiPercentGaku)
        Me.pnlBase.Controls.Add(Me.txtRodoHakensakiShiharaiPercentGaku)
        Me.pnlBase.Controls.Add(Me.txtRodoHakensakiShiharaiTotal)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiPercentGaku4)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiPercentGaku3)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiPercentGaku2)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiPercentGaku3)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiPercentGaku4)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiPercentGaku2)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiTotal1)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiTotal2)
        Me.pnlBase.Controls.Add(Me.lblRodoshaShiharaiTotal2)
        Me.pnlBase.Controls.Add(Me.lblRodoshaShiharaiTotal1)
        Me.pnlBase.Controls.Add(Me.lblRodoHakensakiShiharaiPercentGaku1)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiPercentGaku1)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiTotal2)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenmotoShiharaiTotal1)
        Me.pnlBase.Controls.Add(Me.lblHoshuKyuyoTotal2)
        Me.pnlBase.Controls.Add(Me.lblHoshuKyuyoTotal1)
        Me.pnlBase.Controls.Add(Me.lblMaru11)
        Me.pnlBase.Controls.Add(Me.lblMaru10)
        Me.pnlBase.Controls.Add(Me.lblMaru12)
        Me.pnlBase.Controls.Add(Me.lblMaru8)
        Me.pnlBase.Controls.Add(Me.lblMaru7)
        Me.pnlBase.Controls.Add(Me.JalnorexLine51)
        Me.pnlBase.Controls.Add(Me.JalnorexLine48)
        Me.pnlBase.Controls.Add(Me.JalnorexLine47)
        Me.pnlBase.Controls.Add(Me.JalnorexLine46)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenShitaHoji)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenUkeHoji)
        Me.pnlBase.Controls.Add(Me.JalnorexLine44)
        Me.pnlBase.Controls.Add(Me.JalnorexLine43)
        Me.pnlBase.Controls.Add(Me.lblTekikakuTaishokuNennkinGaku2)
        Me.pnlBase.Controls.Add(Me.lblTekikakuTaishokuNennkinGaku1)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinFutanGaku3)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinSogaku2)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinSogaku1)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinDaikoGaku)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinFutanGaku2)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinFutanGaku1)
        Me.pnlBase.Controls.Add(Me.lblKinroKikinShintakuGaku2)
        Me.pnlBase.Controls.Add(Me.lblKinroKyufuShintakuGaku2)
        Me.pnlBase.Controls.Add(Me.lblRodoHakenKingakuKeisan)
        Me.pnlBase.Controls.Add(Me.JalnorexLine41)
        Me.pnlBase.Controls.Add(Me.JalnorexLine40)
        Me.pnlBase.Controls.Add(Me.lblSashihikiTotal)
        Me.pnlBase.Controls.Add(Me.lblHaraiTotal)
        Me.pnlBase.Controls.Add(Me.JalnorexLine39)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKakoSaimuHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKobetsuHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKobetsuHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinRyuhoIkanGaku2)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinRyuhoIkanGaku1)
        Me.pnlBase.Controls.Add(Me.lblTokuteiTaishokuKyosaiHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblTokuteiTaishokuKyosaiHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinHaraiGaku2)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinHaraiGaku1)
        Me.pnlBase.Controls.Add(Me.lblKakuteiKyufuKigyoNenkinGaku2)
        Me.pnlBase.Controls.Add(Me.lblMaru6)
        Me.pnlBase.Controls.Add(Me.lblMaru5)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinKobetsuHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinRyuhoIkanGakuNo)
        Me.pnlBase.Controls.Add(Me.lblTokuteiTaishokuKyosaiHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblTekikakuNenkinHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo)
        Me.pnlBase.Controls.Add(Me.txtKoseiKikinDaikoGaku)
        Me.pnlBase.Controls.Add(Me.txtKoseiKikinSogaku)
        Me.pnlBase.Controls.Add(Me.lblTekikakuTaishokuNennkinGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinDaikoGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinSogakuNo)
        Me.pnlBase.Controls.Add(Me.lblKoseiKikinFutanGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKinroKikinShintakuGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKinroKyufuShintakuGakuNo)
        Me.pnlBase.Controls.Add(Me.lblKakekin3)
        Me.pnlBase.Controls.Add(Me.lblKakekin2)
        Me.pnlBase.Controls.Add(Me.lblKakekin1)
        Me.pnlBase.Controls.Add(Me.txtKinroKikinShintakuGaku)
        Me.pnlBase.Controls.Add(Me.txtKinroKyufuShintakuGaku)
        Me.pnlBase.Controls.Add(Me.txtKigyoNenkinGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine34)
        Me.pnlBase.Controls.Add(Me.JalnorexLine33)
        Me.pnlBase.Controls.Add(Me.JalnorexLine31)
        Me.pnlBase.Controls.Add(Me.JalnorexLine30)
        Me.pnlBase.Controls.Add(Me.lblKinroKikinShintakuGaku1)
        Me.pnlBase.Controls.Add(Me.lblKinroKyufuShintakuGaku1)
        Me.pnlBase.Controls.Add(Me.lblKigyoNenkinGaku)
        Me.pnlBase.Controls.Add(Me.txtKakuteiKyufuKigyoNenkinGaku)
        Me.pnlBase.Controls.Add(Me.txtTaishokuKyosaiGaku)
        Me.pnlBase.Controls.Add(Me.lblMaru3)
        Me.pnlBase.Controls.Add(Me.lblMaru2)
        Me.pnlBase.Controls.Add(Me.lblMaru1)
        Me.pnlBase.Controls.Add(Me.lblKakuteiKyufuKigyoNenkinGaku1)
        Me.pnlBase.Controls.Add(Me.lblTaishokuKyosaiGaku)
        Me.pnlBase.Controls.Add(Me.JalnorexLine25)
        Me.pnlBase.Controls.Add(Me.lblYakuinShiyouninKakekin)
        Me.pnlBase.Controls.Add(Me.JalnorexLine23)
        Me.pnlBase.Controls.Add(Me.txtBiko)
        Me.pnlBase.Controls.Add(Me.txtKyuyoKagenzanGaku)
        Me.pnlBase.Controls.Add(Me.lblMaru1TasuMaru2)
        Me.pnlBase.Controls.Add(Me.lblKei)
        Me.pnlBase.Controls.Add(Me.lblKasanGensan)
        Me.pnlBase.Controls.Add(Me.lblShoukei)
        Me.pnlBase.Controls.Add(Me.JalnorexLine22)
        Me.pnlBase.Controls.Add(Me.JalnorexLine21)
        Me.pnlBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlBase.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(4, 32)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(831, 473)
        Me.pnlBase.TabIndex = 0
        '
        'txtKojinNenkinGaku
        '
        Me.txtKojinNenkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojinNenkinGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojinNenkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojinNenkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojinNenkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojinNenkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
    End Sub

End Class
