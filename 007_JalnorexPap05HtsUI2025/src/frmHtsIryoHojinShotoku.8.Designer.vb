Partial Public Class frmHtsIryoHojinShotoku
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'lblShakaihokenIryoShunyu3
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblShakaihokenIryoShunyu3.Appearance = Appearance65
        Me.lblShakaihokenIryoShunyu3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaihokenIryoShunyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenIryoShunyu3.Location = New System.Drawing.Point(491, 141)
        Me.lblShakaihokenIryoShunyu3.Name = "lblShakaihokenIryoShunyu3"
        Me.lblShakaihokenIryoShunyu3.Size = New System.Drawing.Size(145, 16)
        Me.lblShakaihokenIryoShunyu3.TabIndex = 2448
        Me.lblShakaihokenIryoShunyu3.Text = "（下記(ア)欄の額）"
        '
        'lblShakaihokenIryoShunyu2
        '
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblShakaihokenIryoShunyu2.Appearance = Appearance64
        Me.lblShakaihokenIryoShunyu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaihokenIryoShunyu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenIryoShunyu2.JustifyFull = True
        Me.lblShakaihokenIryoShunyu2.Location = New System.Drawing.Point(351, 149)
        Me.lblShakaihokenIryoShunyu2.Name = "lblShakaihokenIryoShunyu2"
        Me.lblShakaihokenIryoShunyu2.Size = New System.Drawing.Size(135, 16)
        Me.lblShakaihokenIryoShunyu2.TabIndex = 2447
        Me.lblShakaihokenIryoShunyu2.Text = "収入金額"
        '
        'lblShakaihokenIryoShunyu1
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblShakaihokenIryoShunyu1.Appearance = Appearance93
        Me.lblShakaihokenIryoShunyu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaihokenIryoShunyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenIryoShunyu1.JustifyFull = True
        Me.lblShakaihokenIryoShunyu1.Location = New System.Drawing.Point(351, 134)
        Me.lblShakaihokenIryoShunyu1.Name = "lblShakaihokenIryoShunyu1"
        Me.lblShakaihokenIryoShunyu1.Size = New System.Drawing.Size(135, 16)
        Me.lblShakaihokenIryoShunyu1.TabIndex = 2446
        Me.lblShakaihokenIryoShunyu1.Text = "社会保険分の医療"
        '
        'lblTochiJoto
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTochiJoto.Appearance = Appearance24
        Me.lblTochiJoto.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiJoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiJoto.JustifyFull = True
        Me.lblTochiJoto.Location = New System.Drawing.Point(364, 108)
        Me.lblTochiJoto.Name = "lblTochiJoto"
        Me.lblTochiJoto.Size = New System.Drawing.Size(245, 16)
        Me.lblTochiJoto.TabIndex = 2445
        Me.lblTochiJoto.Text = "土地譲渡益等"
        '
        'lblSonotaShotokuKingaku
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblSonotaShotokuKingaku.Appearance = Appearance29
        Me.lblSonotaShotokuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSonotaShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaShotokuKingaku.JustifyFull = True
        Me.lblSonotaShotokuKingaku.Location = New System.Drawing.Point(364, 75)
        Me.lblSonotaShotokuKingaku.Name = "lblSonotaShotokuKingaku"
        Me.lblSonotaShotokuKingaku.Size = New System.Drawing.Size(245, 16)
        Me.lblSonotaShotokuKingaku.TabIndex = 2444
        Me.lblSonotaShotokuKingaku.Text = "その他の事業の所得金額"
        '
        'lblIryohokengyoShokuKingaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblIryohokengyoShokuKingaku.Appearance = Appearance2
        Me.lblIryohokengyoShokuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblIryohokengyoShokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryohokengyoShokuKingaku.JustifyFull = True
        Me.lblIryohokengyoShokuKingaku.Location = New System.Drawing.Point(364, 42)
        Me.lblIryohokengyoShokuKingaku.Name = "lblIryohokengyoShokuKingaku"
        Me.lblIryohokengyoShokuKingaku.Size = New System.Drawing.Size(245, 16)
        Me.lblIryohokengyoShokuKingaku.TabIndex = 2443
        Me.lblIryohokengyoShokuKingaku.Text = "医療保健業の所得金額"
        '
        'txtShakaihokenShotokuKingaku
        '
        Me.txtShakaihokenShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtShakaihokenShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShakaihokenShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShakaihokenShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaihokenShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaihokenShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShakaihokenShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShakaihokenShotokuKingaku.Location = New System.Drawing.Point(686, 205)
        Me.txtShakaihokenShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShakaihokenShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShakaihokenShotokuKingaku.Name = "txtShakaihokenShotokuKingaku"
        Me.txtShakaihokenShotokuKingaku.ReadOnly = True
        Me.txtShakaihokenShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShakaihokenShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShakaihokenShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShakaihokenShotokuKingaku.TabIndex = 7
        Me.txtShakaihokenShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShakaihokenShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShakaihokenShotokuKingaku.Value = Nothing
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.LineWidth = 2
        Me.JalnorexLine17.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(816, 2)
        Me.JalnorexLine17.TabIndex = 2441
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.LineWidth = 2
        Me.JalnorexLine6.Location = New System.Drawing.Point(818, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(2, 329)
        Me.JalnorexLine6.TabIndex = 2440
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 329)
        Me.JalnorexLine1.TabIndex = 2439
        Me.JalnorexLine1.TabStop = False
        '
        'lblSoShotokuKingaku
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSoShotokuKingaku.Appearance = Appearance12
        Me.lblSoShotokuKingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSoShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoShotokuKingaku.JustifyFull = True
        Me.lblSoShotokuKingaku.Location = New System.Drawing.Point(201, 10)
        Me.lblSoShotokuKingaku.Name = "lblSoShotokuKingaku"
        Me.lblSoShotokuKingaku.Size = New System.Drawing.Size(256, 16)
        Me.lblSoShotokuKingaku.TabIndex = 2438
        Me.lblSoShotokuKingaku.Text = "総所得金額"
        '
        'lblShotokuKubun3
        '
        Appearance98.TextVAlignAsString = "Middle"
        Me.lblShotokuKubun3.Appearance = Appearance98
        Me.lblShotokuKubun3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKubun3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKubun3.JustifyFull = True
        Me.lblShotokuKubun3.Location = New System.Drawing.Point(18, 93)
        Me.lblShotokuKubun3.Name = "lblShotokuKubun3"
        Me.lblShotokuKubun3.Size = New System.Drawing.Size(150, 16)
        Me.lblShotokuKubun3.TabIndex = 2435
        Me.lblShotokuKubun3.Text = "場合の所得の区分"
        '
        'lblShotokuKubun2
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblShotokuKubun2.Appearance = Appearance35
        Me.lblShotokuKubun2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKubun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKubun2.JustifyFull = True
        Me.lblShotokuKubun2.Location = New System.Drawing.Point(18, 74)
        Me.lblShotokuKubun2.Name = "lblShotokuKubun2"
        Me.lblShotokuKubun2.Size = New System.Drawing.Size(295, 16)
        Me.lblShotokuKubun2.TabIndex = 2434
        Me.lblShotokuKubun2.Text = "て行う場合又は土地譲渡益等がある"
        '
        'lblShotokuKubun1
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblShotokuKubun1.Appearance = Appearance52
        Me.lblShotokuKubun1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuKubun1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKubun1.JustifyFull = True
        Me.lblShotokuKubun1.Location = New System.Drawing.Point(18, 55)
        Me.lblShotokuKubun1.Name = "lblShotokuKubun1"
        Me.lblShotokuKubun1.Size = New System.Drawing.Size(295, 16)
        Me.lblShotokuKubun1.TabIndex = 2433
        Me.lblShotokuKubun1.Text = "医療保健業とその他の事業とをあわせ"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(328, 32)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 167)
        Me.JalnorexLine13.TabIndex = 2432
        Me.JalnorexLine13.TabStop = False
        '
        'lblKeisanKisoShunyuKingaku2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKeisanKisoShunyuKingaku2.Appearance = Appearance14
        Me.lblKeisanKisoShunyuKingaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanKisoShunyuKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanKisoShunyuKingaku2.JustifyFull = True
        Me.lblKeisanKisoShunyuKingaku2.Location = New System.Drawing.Point(181, 167)
        Me.lblKeisanKisoShunyuKingaku2.Name = "lblKeisanKisoShunyuKingaku2"
        Me.lblKeisanKisoShunyuKingaku2.Size = New System.Drawing.Size(131, 16)
        Me.lblKeisanKisoShunyuKingaku2.TabIndex = 2431
        Me.lblKeisanKisoShunyuKingaku2.Text = "する収入金額"
        '
        'lblKeisanKisoShunyuKingaku1
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKeisanKisoShunyuKingaku1.Appearance = Appearance30
        Me.lblKeisanKisoShunyuKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeisanKisoShunyuKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisanKisoShunyuKingaku1.JustifyFull = True
        Me.lblKeisanKisoShunyuKingaku1.Location = New System.Drawing.Point(181, 148)
        Me.lblKeisanKisoShunyuKingaku1.Name = "lblKeisanKisoShunyuKingaku1"
        Me.lblKeisanKisoShunyuKingaku1.Size = New System.Drawing.Size(131, 16)
        Me.lblKeisanKisoShunyuKingaku1.TabIndex = 2430
        Me.lblKeisanKisoShunyuKingaku1.Text = "計算の基礎と"
        '
        'lblShakaihokenShotokuKeisan2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblShakaihokenShotokuKeisan2.Appearance = Appearance11
        Me.lblShakaihokenShotokuKeisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaihokenShotokuKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenShotokuKeisan2.JustifyFull = True
        Me.lblShakaihokenShotokuKeisan2.Location = New System.Drawing.Point(18, 184)
        Me.lblShakaihokenShotokuKeisan2.Name = "lblShakaihokenShotokuKeisan2"
        Me.lblShakaihokenShotokuKeisan2.Size = New System.Drawing.Size(131, 16)
        Me.lblShakaihokenShotokuKeisan2.TabIndex = 2429
        Me.lblShakaihokenShotokuKeisan2.Text = "所得の計算"
        '
        'lblShakaihokenShotokuKeisan1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblShakaihokenShotokuKeisan1.Appearance = Appearance3
        Me.lblShakaihokenShotokuKeisan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShakaihokenShotokuKeisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShakaihokenShotokuKeisan1.JustifyFull = True
        Me.lblShakaihokenShotokuKeisan1.Location = New System.Drawing.Point(18, 165)
        Me.lblShakaihokenShotokuKeisan1.Name = "lblShakaihokenShotokuKeisan1"
        Me.lblShakaihokenShotokuKeisan1.Size = New System.Drawing.Size(131, 16)
        Me.lblShakaihokenShotokuKeisan1.TabIndex = 2428
        Me.lblShakaihokenShotokuKeisan1.Text = "社会保険分の"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(164, 131)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 201)
        Me.JalnorexLine12.TabIndex = 2427
        Me.JalnorexLine12.TabStop = False
        '
        'lblKazeishotokuKingakuKeisan2
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKazeishotokuKingakuKeisan2.Appearance = Appearance23
        Me.lblKazeishotokuKingakuKeisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeishotokuKingakuKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeishotokuKingakuKeisan2.JustifyFull = True
        Me.lblKazeishotokuKingakuKeisan2.Location = New System.Drawing.Point(18, 283)
        Me.lblKazeishotokuKingakuKeisan2.Name = "lblKazeishotokuKingakuKeisan2"
        Me.lblKazeishotokuKingakuKeisan2.Size = New System.Drawing.Size(131, 16)
        Me.lblKazeishotokuKingakuKeisan2.TabIndex = 2426
        Me.lblKazeishotokuKingakuKeisan2.Text = "の計算"
        '
        'lblKazeishotokuKingakuKeisan1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeishotokuKingakuKeisan1.Appearance = Appearance4
        Me.lblKazeishotokuKingakuKeisan1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeishotokuKingakuKeisan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeishotokuKingakuKeisan1.JustifyFull = True
        Me.lblKazeishotokuKingakuKeisan1.Location = New System.Drawing.Point(18, 264)
        Me.lblKazeishotokuKingakuKeisan1.Name = "lblKazeishotokuKingakuKeisan1"
        Me.lblKazeishotokuKingakuKeisan1.Size = New System.Drawing.Size(131, 16)
        Me.lblKazeishotokuKingakuKeisan1.TabIndex = 2425
        Me.lblKazeishotokuKingakuKeisan1.Text = "課税所得金額"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine10.TabIndex = 2424
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(164, 298)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(656, 1)
        Me.JalnorexLine9.TabIndex = 2423
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(164, 265)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(656, 1)
        Me.JalnorexLine8.TabIndex = 2422
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(164, 198)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(656, 1)
        Me.JalnorexLine5.TabIndex = 2420
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(328, 165)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(492, 1)
        Me.JalnorexLine4.TabIndex = 2419
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 131)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine3.TabIndex = 2418
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(328, 98)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(492, 1)
        Me.JalnorexLine2.TabIndex = 2417
        Me.JalnorexLine2.TabStop = False
        '
        'txtIryohokengyoShokuKingaku
        '
        Me.txtIryohokengyoShokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIryohokengyoShokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtIryohokengyoShokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtIryohokengyoShokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtIryohokengyoShokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtIryohokengyoShokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIryohokengyoShokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIryohokengyoShokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtIryohokengyoShokuKingaku.Location = New System.Drawing.Point(686, 39)
        Me.txtIryohokengyoShokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtIryohokengyoShokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtIryohokengyoShokuKingaku.Name = "txtIryohokengyoShokuKingaku"
        Me.txtIryohokengyoShokuKingaku.ReadOnly = True
        Me.txtIryohokengyoShokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtIryohokengyoShokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtIryohokengyoShokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtIryohokengyoShokuKingaku.TabIndex = 2
        Me.txtIryohokengyoShokuKingaku.TabStop = False
        Me.txtIryohokengyoShokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtIryohokengyoShokuKingaku.Value = Nothing
        '
        'txtSonotaShotokuKingaku
        '
        Me.txtSonotaShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonotaShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSonotaShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonotaShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonotaShotokuKingaku.Location = New System.Drawing.Point(686, 72)
        Me.txtSonotaShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonotaShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonotaShotokuKingaku.Name = "txtSonotaShotokuKingaku"
        Me.txtSonotaShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonotaShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSonotaShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonotaShotokuKingaku.TabIndex = 3
        Me.txtSonotaShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSonotaShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonotaShotokuKingaku.Value = Nothing
        '
        'txtSoShotokuKingaku
        '
        Me.txtSoShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSoShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSoShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSoShotokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSoShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSoShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSoShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSoShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSoShotokuKingaku.Location = New System.Drawing.Point(686, 6)
        Me.txtSoShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSoShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSoShotokuKingaku.Name = "txtSoShotokuKingaku"
        Me.txtSoShotokuKingaku.ReadOnly = True
        Me.txtSoShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSoShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSoShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSoShotokuKingaku.TabIndex = 1
        Me.txtSoShotokuKingaku.TabStop = False
        Me.txtSoShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSoShotokuKingaku.Value = Nothing
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine63.Location = New System.Drawing.Point(328, 65)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(492, 1)
        Me.JalnorexLine63.TabIndex = 2257
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine91.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine91.TabIndex = 1246
        Me.JalnorexLine91.TabStop = False
        '
        'lblIryohokengyoShokuKingakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblIryohokengyoShokuKingakuNo.Appearance = Appearance5
        Me.lblIryohokengyoShokuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIryohokengyoShokuKingakuNo.Location = New System.Drawing.Point(648, 35)
        Me.lblIryohokengyoShokuKingakuNo.Name = "lblIryohokengyoShokuKingakuNo"
        Me.lblIryohokengyoShokuKingakuNo.Size = New System.Drawing.Size(30, 28)
        Me.lblIryohokengyoShokuKingakuNo.TabIndex = 0
        Me.lblIryohokengyoShokuKingakuNo.Text = "(2)"
        '
        'lblSoShotokuKingakuNo
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSoShotokuKingakuNo.Appearance = Appearance6
    End Sub

End Class
