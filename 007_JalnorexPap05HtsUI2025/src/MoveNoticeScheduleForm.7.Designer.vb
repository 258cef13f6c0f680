Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlLeft.Controls.Add(Me.txtTsuki21)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal20)
        Me.pnlLeft.Controls.Add(Me.txtTsuki20)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName20)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal19)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName19)
        Me.pnlLeft.Controls.Add(Me.txtTsuki19)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal18)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName18)
        Me.pnlLeft.Controls.Add(Me.txtTsuki18)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal17)
        Me.pnlLeft.Controls.Add(Me.txtTsuki17)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName17)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal16)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName16)
        Me.pnlLeft.Controls.Add(Me.txtTsuki16)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal15)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName15)
        Me.pnlLeft.Controls.Add(Me.txtTsuki15)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal14)
        Me.pnlLeft.Controls.Add(Me.txtTsuki14)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName14)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal13)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName13)
        Me.pnlLeft.Controls.Add(Me.txtTsuki13)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal12)
        Me.pnlLeft.Controls.Add(Me.txtTsuki12)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName12)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal11)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName11)
        Me.pnlLeft.Controls.Add(Me.txtTsuki11)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal10)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName10)
        Me.pnlLeft.Controls.Add(Me.txtTsuki10)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal09)
        Me.pnlLeft.Controls.Add(Me.txtTsuki09)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName09)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal08)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName08)
        Me.pnlLeft.Controls.Add(Me.txtTsuki08)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal07)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName07)
        Me.pnlLeft.Controls.Add(Me.txtTsuki07)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal06)
        Me.pnlLeft.Controls.Add(Me.txtTsuki06)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName06)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal05)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName05)
        Me.pnlLeft.Controls.Add(Me.txtTsuki05)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal04)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName04)
        Me.pnlLeft.Controls.Add(Me.txtTsuki04)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal03)
        Me.pnlLeft.Controls.Add(Me.txtTsuki03)
        Me.pnlLeft.Controls.Add(Me.lblEdogawaku)
        Me.pnlLeft.Controls.Add(Me.lblKatsushikaku)
        Me.pnlLeft.Controls.Add(Me.lblAdachiku)
        Me.pnlLeft.Controls.Add(Me.lblNerimaku)
        Me.pnlLeft.Controls.Add(Me.lblItabashiku)
        Me.pnlLeft.Controls.Add(Me.lblArakawaku)
        Me.pnlLeft.Controls.Add(Me.lblKitaku)
        Me.pnlLeft.Controls.Add(Me.lblNakanoku)
        Me.pnlLeft.Controls.Add(Me.lblToshimaku)
        Me.pnlLeft.Controls.Add(Me.lblSuginamiku)
        Me.pnlLeft.Controls.Add(Me.lblShibuyaku)
        Me.pnlLeft.Controls.Add(Me.lblSetagayaku)
        Me.pnlLeft.Controls.Add(Me.lblOhtaku)
        Me.pnlLeft.Controls.Add(Me.lblMeguroku)
        Me.pnlLeft.Controls.Add(Me.lblShinagawaku)
        Me.pnlLeft.Controls.Add(Me.lblKoutoku)
        Me.pnlLeft.Controls.Add(Me.lblSumidaku)
        Me.pnlLeft.Controls.Add(Me.lblTaitoku)
        Me.pnlLeft.Controls.Add(Me.lblBunkyoku)
        Me.pnlLeft.Controls.Add(Me.lblShinjukuku)
        Me.pnlLeft.Controls.Add(Me.lblMinatoku)
        Me.pnlLeft.Controls.Add(Me.lblChuohku)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine52)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine10)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine1)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel22)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel21)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel20)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel19)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel18)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel17)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel16)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel15)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel14)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel13)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel12)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel11)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel10)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel9)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel8)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel7)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel6)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel5)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel4)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel3)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName03)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal02)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName02)
        Me.pnlLeft.Controls.Add(Me.txtTsuki02)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuAddress)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuMeisho)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine13)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuTsukisu)
        Me.pnlLeft.Controls.Add(Me.txtJugyoshaTotal01)
        Me.pnlLeft.Controls.Add(Me.lblNin2)
        Me.pnlLeft.Controls.Add(Me.PersonCountLabel1)
        Me.pnlLeft.Controls.Add(Me.lblTsuki1)
        Me.pnlLeft.Controls.Add(Me.txtShuName)
        Me.pnlLeft.Controls.Add(Me.optShuKbn2)
        Me.pnlLeft.Controls.Add(Me.optShuKbn1)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine6)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine7)
        Me.pnlLeft.Controls.Add(Me.txtShuAddressGo)
        Me.pnlLeft.Controls.Add(Me.txtShuAddressBan)
        Me.pnlLeft.Controls.Add(Me.txtShuAddressChome)
        Me.pnlLeft.Controls.Add(Me.lblShuAddressGo)
        Me.pnlLeft.Controls.Add(Me.lblShuAddressBan)
        Me.pnlLeft.Controls.Add(Me.lblShuAddressChome)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsukunai)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine11)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel23)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel2)
        Me.pnlLeft.Controls.Add(Me.RowNumberLabel1)
        Me.pnlLeft.Controls.Add(Me.lblCiyodaku)
        Me.pnlLeft.Controls.Add(Me.txtJimushoName01)
        Me.pnlLeft.Controls.Add(Me.txtTsuki01)
        Me.pnlLeft.Controls.Add(Me.lblTokubetsuJugyoshaTotal)
        Me.pnlLeft.Controls.Add(Me.txtShuTsuki)
        Me.pnlLeft.Controls.Add(Me.txtShuJugyoshaTotal)
        Me.pnlLeft.Controls.Add(Me.lblShuJugyoshaTotal)
        Me.pnlLeft.Controls.Add(Me.lblShuTsuki)
        Me.pnlLeft.Controls.Add(Me.lblJimushoAddress)
        Me.pnlLeft.Controls.Add(Me.lblJugyoshaMeisai)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine12)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine9)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine8)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine5)
        Me.pnlLeft.Controls.Add(Me.JalnorexLine4)
        Me.pnlLeft.Location = New System.Drawing.Point(-3, -10)
        Me.pnlLeft.Name = "pnlLeft"
        Me.pnlLeft.Size = New System.Drawing.Size(400, 1080)
        Me.pnlLeft.TabIndex = 1
        Me.pnlLeft.TabStop = True
        '
        'txtShuAddress
        '
        Me.txtShuAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuAddress.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShuAddress.HighlightText = True
        Me.txtShuAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShuAddress.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtShuAddress.IsScaleChanging = False
        Me.txtShuAddress.Location = New System.Drawing.Point(100, 62)
        Me.txtShuAddress.MaxLength = 20
        Me.txtShuAddress.MaxRow = 2
        Me.txtShuAddress.Name = "txtShuAddress"
        Me.txtShuAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShuAddress.Size = New System.Drawing.Size(165, 42)
        Me.txtShuAddress.TabIndex = 4
        Me.txtShuAddress.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtJugyoshaSumTotal
        '
        Me.txtJugyoshaSumTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSumTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaSumTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJugyoshaSumTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJugyoshaSumTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txtJugyoshaSumTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaSumTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshaSumTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,##0", "", "", "-", "", "", "")
        Me.txtJugyoshaSumTotal.Location = New System.Drawing.Point(333, 1051)
        Me.txtJugyoshaSumTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshaSumTotal.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshaSumTotal.Name = "txtJugyoshaSumTotal"
        Me.txtJugyoshaSumTotal.ReadOnly = True
        Me.txtJugyoshaSumTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJugyoshaSumTotal.Size = New System.Drawing.Size(63, 24)
        Me.txtJugyoshaSumTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshaSumTotal.TabIndex = 0
        Me.txtJugyoshaSumTotal.TabStop = False
        Me.txtJugyoshaSumTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJugyoshaSumTotal.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(4, 1047)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine56.TabIndex = 92
        Me.JalnorexLine56.TabStop = False
        '
        'txtJimushoKasho23
        '
        Me.txtJimushoKasho23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho23.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho23.Location = New System.Drawing.Point(228, 1031)
        Me.txtJimushoKasho23.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho23.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho23.Name = "txtJimushoKasho23"
        Me.txtJimushoKasho23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho23.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho23.TabIndex = 99
        Me.txtJimushoKasho23.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho23.Value = Nothing
        '
        'lblSotoKasho23
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblSotoKasho23.Appearance = appearance1
        Me.lblSotoKasho23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho23.Location = New System.Drawing.Point(200, 1033)
        Me.lblSotoKasho23.Name = "lblSotoKasho23"
        Me.lblSotoKasho23.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho23.TabIndex = 224
        Me.lblSotoKasho23.Text = "（外　　箇所）"
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(4, 1009)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine57.TabIndex = 91
        Me.JalnorexLine57.TabStop = False
        '
        'txtJimushoKasho22
        '
        Me.txtJimushoKasho22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho22.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho22.Location = New System.Drawing.Point(228, 993)
        Me.txtJimushoKasho22.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho22.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho22.Name = "txtJimushoKasho22"
        Me.txtJimushoKasho22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho22.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho22.TabIndex = 95
        Me.txtJimushoKasho22.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho22.Value = Nothing
        '
        'lblSotoKasho22
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblSotoKasho22.Appearance = appearance4
        Me.lblSotoKasho22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho22.Location = New System.Drawing.Point(200, 995)
        Me.lblSotoKasho22.Name = "lblSotoKasho22"
        Me.lblSotoKasho22.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho22.TabIndex = 222
        Me.lblSotoKasho22.Text = "（外　　箇所）"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(4, 971)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine58.TabIndex = 90
        Me.JalnorexLine58.TabStop = False
        '
        'txtJimushoKasho21
        '
        Me.txtJimushoKasho21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho21.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho21.Location = New System.Drawing.Point(228, 955)
        Me.txtJimushoKasho21.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho21.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho21.Name = "txtJimushoKasho21"
        Me.txtJimushoKasho21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho21.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho21.TabIndex = 91
        Me.txtJimushoKasho21.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho21.Value = Nothing
        '
        'lblSotoKasho21
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblSotoKasho21.Appearance = appearance5
        Me.lblSotoKasho21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho21.Location = New System.Drawing.Point(200, 957)
        Me.lblSotoKasho21.Name = "lblSotoKasho21"
        Me.lblSotoKasho21.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho21.TabIndex = 220
        Me.lblSotoKasho21.Text = "（外　　箇所）"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(4, 933)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine59.TabIndex = 89
        Me.JalnorexLine59.TabStop = False
        '
        'txtJimushoKasho20
        '
        Me.txtJimushoKasho20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho20.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho20.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho20.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho20.Location = New System.Drawing.Point(228, 917)
        Me.txtJimushoKasho20.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho20.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho20.Name = "txtJimushoKasho20"
        Me.txtJimushoKasho20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho20.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho20.TabIndex = 87
        Me.txtJimushoKasho20.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho20.Value = Nothing
        '
        'lblSotoKasho20
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblSotoKasho20.Appearance = appearance6
        Me.lblSotoKasho20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho20.Location = New System.Drawing.Point(200, 919)
        Me.lblSotoKasho20.Name = "lblSotoKasho20"
        Me.lblSotoKasho20.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho20.TabIndex = 218
        Me.lblSotoKasho20.Text = "（外　　箇所）"
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(4, 895)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine48.TabIndex = 88
        Me.JalnorexLine48.TabStop = False
        '
        'txtJimushoKasho19
        '
        Me.txtJimushoKasho19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho19.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho19.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho19.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho19.Location = New System.Drawing.Point(228, 879)
        Me.txtJimushoKasho19.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho19.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho19.Name = "txtJimushoKasho19"
        Me.txtJimushoKasho19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho19.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho19.TabIndex = 83
        Me.txtJimushoKasho19.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho19.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho19.Value = Nothing
        '
        'lblSotoKasho19
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblSotoKasho19.Appearance = appearance2
        Me.lblSotoKasho19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho19.Location = New System.Drawing.Point(200, 881)
        Me.lblSotoKasho19.Name = "lblSotoKasho19"
        Me.lblSotoKasho19.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho19.TabIndex = 216
        Me.lblSotoKasho19.Text = "（外　　箇所）"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(4, 857)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine49.TabIndex = 87
        Me.JalnorexLine49.TabStop = False
        '
        'txtJimushoKasho18
        '
        Me.txtJimushoKasho18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho18.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho18.Location = New System.Drawing.Point(228, 841)
        Me.txtJimushoKasho18.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho18.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho18.Name = "txtJimushoKasho18"
        Me.txtJimushoKasho18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJimushoKasho18.Size = New System.Drawing.Size(22, 15)
        Me.txtJimushoKasho18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho18.TabIndex = 79
        Me.txtJimushoKasho18.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJimushoKasho18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJimushoKasho18.Value = Nothing
        '
        'lblSotoKasho18
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblSotoKasho18.Appearance = appearance3
        Me.lblSotoKasho18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSotoKasho18.Location = New System.Drawing.Point(200, 843)
        Me.lblSotoKasho18.Name = "lblSotoKasho18"
        Me.lblSotoKasho18.Size = New System.Drawing.Size(91, 15)
        Me.lblSotoKasho18.TabIndex = 214
        Me.lblSotoKasho18.Text = "（外　　箇所）"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine50.Location = New System.Drawing.Point(4, 819)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(394, 1)
        Me.JalnorexLine50.TabIndex = 86
        Me.JalnorexLine50.TabStop = False
        '
        'txtJimushoKasho17
        '
        Me.txtJimushoKasho17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJimushoKasho17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJimushoKasho17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoKasho17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoKasho17.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtJimushoKasho17.Location = New System.Drawing.Point(228, 803)
        Me.txtJimushoKasho17.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtJimushoKasho17.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
