Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB06x01_2))
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblReikiHaito_4.Size = New System.Drawing.Size(190, 13)
        Me.lblReikiHaito_4.TabIndex = 2913
        Me.lblReikiHaito_4.Text = "分配（みなし配当等を除く。）"
        appearance28.TextVAlignAsString = "Middle"
        Me.lblReikiHaito_3.Appearance = appearance28
        Me.lblReikiHaito_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblReikiHaito_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblReikiHaito_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReikiHaito_3.JustifyFull = True
        Me.lblReikiHaito_3.Location = New System.Drawing.Point(6, 147)
        Me.lblReikiHaito_3.Name = "lblReikiHaito_3"
        Me.lblReikiHaito_3.Size = New System.Drawing.Size(310, 13)
        Me.lblReikiHaito_3.TabIndex = 2912
        Me.lblReikiHaito_3.Text = "除く。）、利益の配当、剰余金の分配及び金銭の"
        appearance34.TextVAlignAsString = "Middle"
        Me.lblKoshasaiYochokin_4.Appearance = appearance34
        Me.lblKoshasaiYochokin_4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKoshasaiYochokin_4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoshasaiYochokin_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoshasaiYochokin_4.JustifyFull = True
        Me.lblKoshasaiYochokin_4.Location = New System.Drawing.Point(6, 101)
        Me.lblKoshasaiYochokin_4.Name = "lblKoshasaiYochokin_4"
        Me.lblKoshasaiYochokin_4.Size = New System.Drawing.Size(310, 13)
        Me.lblKoshasaiYochokin_4.TabIndex = 2911
        Me.lblKoshasaiYochokin_4.Text = "特定目的信託の社債的受益権に係る剰余金の配当"
        appearance29.TextVAlignAsString = "Middle"
        Me.lblShintakuShueki_3.Appearance = appearance29
        Me.lblShintakuShueki_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShintakuShueki_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShintakuShueki_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShintakuShueki_3.JustifyFull = True
        Me.lblShintakuShueki_3.Location = New System.Drawing.Point(6, 214)
        Me.lblShintakuShueki_3.Name = "lblShintakuShueki_3"
        Me.lblShintakuShueki_3.Size = New System.Drawing.Size(201, 20)
        Me.lblShintakuShueki_3.TabIndex = 2910
        Me.lblShintakuShueki_3.Text = "除く。）を除く。）の収益の分配"
        Me.txtKojoShotokuTotal1Uchi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuTotal1Uchi.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKojoShotokuTotal1Uchi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoShotokuTotal1Uchi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuTotal1Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoShotokuTotal1Uchi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuTotal1Uchi.Location = New System.Drawing.Point(683, 364)
        Me.txtKojoShotokuTotal1Uchi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuTotal1Uchi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuTotal1Uchi.Name = "txtKojoShotokuTotal1Uchi"
        Me.txtKojoShotokuTotal1Uchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoShotokuTotal1Uchi.Size = New System.Drawing.Size(126, 18)
        Me.txtKojoShotokuTotal1Uchi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuTotal1Uchi.TabIndex = 18
        Me.txtKojoShotokuTotal1Uchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoShotokuTotal1Uchi.Value = Nothing
        appearance30.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuTotal1Uchi.Appearance = appearance30
        Me.lblKojoShotokuTotal1Uchi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuTotal1Uchi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuTotal1Uchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuTotal1Uchi.Location = New System.Drawing.Point(662, 362)
        Me.lblKojoShotokuTotal1Uchi.Name = "lblKojoShotokuTotal1Uchi"
        Me.lblKojoShotokuTotal1Uchi.Size = New System.Drawing.Size(17, 15)
        Me.lblKojoShotokuTotal1Uchi.TabIndex = 2909
        Me.lblKojoShotokuTotal1Uchi.Text = "内"
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 1355)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(827, 2)
        Me.JalnorexLine29.TabIndex = 2900
        Me.JalnorexLine29.TabStop = False
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(826, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 1356)
        Me.JalnorexLine92.TabIndex = 2904
        Me.JalnorexLine92.TabStop = False
        Me.pnlShotokuKojo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlShotokuKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlShotokuKojo.Controls.Add(Me.lblShotokuzeiKeisan1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine72)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine73)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine61)
        Me.pnlShotokuKojo.Controls.Add(Me.dgdKanbenHo1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikan1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine83)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine86)
        Me.pnlShotokuKojo.Controls.Add(Me.dgdSonota1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine85)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine84)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine79)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine78)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine77)
        Me.pnlShotokuKojo.Controls.Add(Me.txtOtherMeisaiShunyuTotal1)
        Me.pnlShotokuKojo.Controls.Add(Me.txtOtherShotokuTotal1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaKei1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine81)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine82)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaKojoShotokuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaShunyuKingakuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine76)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine75)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaKojoShotoku1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSanko1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaKojoShotoku1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaShunyuKingaku1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShiharaiYMD1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShiharaishaShozaichi1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShiharaishaName1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine74)
        Me.pnlShotokuKojo.Controls.Add(Me.lblSonotaShotokuMeisai1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine87)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine60)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine65)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKishu1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine71)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKimatsu1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenInyoKbn1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine69)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine66)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKojoShotoku1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKishu1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKishu1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKojoShotokuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuGamponWariaiNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2MatahaNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKishuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKimatsuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenShotokuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenShunyuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine62)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine67)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine68)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine63)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine64)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2Mataha1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2Mataha1_5)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuGamponWariai1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKojoShotoku1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKojoShotoku1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2Mataha1_4)
        Me.pnlShotokuKojo.Controls.Add(Me.lin2Mataha1)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2Mataha1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lbl2Mataha1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKimatsu1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenShotoku1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenShunyu1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenMeigara1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenho1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKanbenKeisanKimatsu1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuKojoShotoku1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuInyoKbn1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine57)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine50)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine88)
        Me.pnlShotokuKojo.Controls.Add(Me.dgdKobetsuHo1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine59)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuKojoShotokuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikanWariaiNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikanNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKisoKikanNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuShotokuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuShunyuNo)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine51)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine52)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine53)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine54)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine55)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine56)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuKojoShotoku1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuKojoShotoku1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuShotoku1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuShunyu1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuMeigara1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKobetsuHo1)
        Me.pnlShotokuKojo.Controls.Add(Me.JalnorexLine49)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShotokuzeiKeisan1_1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShotokuzeiKeisan1_2)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikanWariai1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblKisoKikan1)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikan1_3)
        Me.pnlShotokuKojo.Controls.Add(Me.lblShoyuKikan1_2)
        Me.pnlShotokuKojo.Location = New System.Drawing.Point(0, 421)
        Me.pnlShotokuKojo.Name = "pnlShotokuKojo"
        Me.pnlShotokuKojo.Size = New System.Drawing.Size(828, 26733)
        Me.pnlShotokuKojo.TabIndex = 2907
        appearance35.TextVAlignAsString = "Middle"
        Me.lblShotokuzeiKeisan1_3.Appearance = appearance35
        Me.lblShotokuzeiKeisan1_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuzeiKeisan1_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuzeiKeisan1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuzeiKeisan1_3.Location = New System.Drawing.Point(10, 29)
        Me.lblShotokuzeiKeisan1_3.Name = "lblShotokuzeiKeisan1_3"
        Me.lblShotokuzeiKeisan1_3.Size = New System.Drawing.Size(689, 14)
        Me.lblShotokuzeiKeisan1_3.TabIndex = 2939
        Me.lblShotokuzeiKeisan1_3.Text = "社債等運用投資信託を除く。）を除く。）の収益の分配又は割引債の償還差益に係る控除を受ける所得税額の計算"
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine72.Location = New System.Drawing.Point(21, 340)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine72.TabIndex = 3006
        Me.JalnorexLine72.TabStop = False
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine73.Location = New System.Drawing.Point(2, 643)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine73.TabIndex = 3051
        Me.JalnorexLine73.TabStop = False
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine61.Location = New System.Drawing.Point(21, 259)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine61.TabIndex = 3013
        Me.JalnorexLine61.TabStop = False
        Me.dgdKanbenHo1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKanbenHo1.Controls.Add(Me.shtKanbenHo1)
        Me.dgdKanbenHo1.KeepHighlighted = False
        Me.dgdKanbenHo1.Location = New System.Drawing.Point(21, 340)
        Me.dgdKanbenHo1.Name = "dgdKanbenHo1"
        Me.dgdKanbenHo1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKanbenHo1.ShowTabs = False
        Me.dgdKanbenHo1.Size = New System.Drawing.Size(806, 304)
        Me.dgdKanbenHo1.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKanbenHo1.TabIndex = 7
        Me.shtKanbenHo1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKanbenHo1.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtKanbenHo1.Data = CType(resources.GetObject("shtKanbenHo1.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKanbenHo1.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Key
        Me.shtKanbenHo1.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKanbenHo1.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKanbenHo1.Location = New System.Drawing.Point(0, 0)
        Me.shtKanbenHo1.Name = "shtKanbenHo1"
        Me.shtKanbenHo1.Size = New System.Drawing.Size(789, 304)
        Me.shtKanbenHo1.TabIndex = 6
        Me.shtKanbenHo1.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        appearance31.TextHAlignAsString = "Center"
        appearance31.TextVAlignAsString = "Middle"
        Me.lblShoyuKikan1_1.Appearance = appearance31
        Me.lblShoyuKikan1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoyuKikan1_1.Location = New System.Drawing.Point(530, 53)
        Me.lblShoyuKikan1_1.Name = "lblShoyuKikan1_1"
        Me.lblShoyuKikan1_1.Size = New System.Drawing.Size(22, 11)
        Me.lblShoyuKikan1_1.TabIndex = 2949
        Me.lblShoyuKikan1_1.Text = "(9)"
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine83.Location = New System.Drawing.Point(1, 903)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine83.TabIndex = 3046
        Me.JalnorexLine83.TabStop = False
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine86.Location = New System.Drawing.Point(716, 904)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine86.TabIndex = 3043
        Me.JalnorexLine86.TabStop = False
        Me.dgdSonota1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdSonota1.Controls.Add(Me.shtSonota1)
        Me.dgdSonota1.KeepHighlighted = False
        Me.dgdSonota1.Location = New System.Drawing.Point(2, 752)
        Me.dgdSonota1.Name = "dgdSonota1"
        Me.dgdSonota1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdSonota1.ShowTabs = False
        Me.dgdSonota1.Size = New System.Drawing.Size(823, 152)
        Me.dgdSonota1.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSonota1.TabIndex = 8
        Me.shtSonota1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSonota1.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSonota1.Data = CType(resources.GetObject("shtSonota1.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSonota1.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Key
        Me.shtSonota1.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSonota1.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSonota1.Location = New System.Drawing.Point(0, 0)
        Me.shtSonota1.Name = "shtSonota1"
        Me.shtSonota1.Size = New System.Drawing.Size(806, 152)
        Me.shtSonota1.TabIndex = 7
        Me.shtSonota1.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine85.Location = New System.Drawing.Point(584, 904)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine85.TabIndex = 3045
        Me.JalnorexLine85.TabStop = False
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine84.Location = New System.Drawing.Point(452, 904)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine84.TabIndex = 3044
        Me.JalnorexLine84.TabStop = False
        Me.JalnorexLine79.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine79.Location = New System.Drawing.Point(716, 673)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine79.TabIndex = 3037
        Me.JalnorexLine79.TabStop = False
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine78.Location = New System.Drawing.Point(584, 673)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine78.TabIndex = 3036
        Me.JalnorexLine78.TabStop = False
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine77.Location = New System.Drawing.Point(452, 673)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine77.TabIndex = 3033
        Me.JalnorexLine77.TabStop = False
        Me.txtOtherMeisaiShunyuTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherMeisaiShunyuTotal1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherMeisaiShunyuTotal1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtOtherMeisaiShunyuTotal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherMeisaiShunyuTotal1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherMeisaiShunyuTotal1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherMeisaiShunyuTotal1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherMeisaiShunyuTotal1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherMeisaiShunyuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherMeisaiShunyuTotal1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherMeisaiShunyuTotal1.Location = New System.Drawing.Point(455, 910)
        Me.txtOtherMeisaiShunyuTotal1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherMeisaiShunyuTotal1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherMeisaiShunyuTotal1.Name = "txtOtherMeisaiShunyuTotal1"
        Me.txtOtherMeisaiShunyuTotal1.ReadOnly = True
        Me.txtOtherMeisaiShunyuTotal1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherMeisaiShunyuTotal1.Size = New System.Drawing.Size(126, 18)
        Me.txtOtherMeisaiShunyuTotal1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherMeisaiShunyuTotal1.TabIndex = 8
        Me.txtOtherMeisaiShunyuTotal1.TabStop = False
        Me.txtOtherMeisaiShunyuTotal1.Value = Nothing
        Me.txtOtherShotokuTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShotokuTotal1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShotokuTotal1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtOtherShotokuTotal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShotokuTotal1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShotokuTotal1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShotokuTotal1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherShotokuTotal1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShotokuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShotokuTotal1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherShotokuTotal1.Location = New System.Drawing.Point(588, 910)
        Me.txtOtherShotokuTotal1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherShotokuTotal1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherShotokuTotal1.Name = "txtOtherShotokuTotal1"
        Me.txtOtherShotokuTotal1.ReadOnly = True
        Me.txtOtherShotokuTotal1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherShotokuTotal1.Size = New System.Drawing.Size(126, 18)
        Me.txtOtherShotokuTotal1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShotokuTotal1.TabIndex = 9
        Me.txtOtherShotokuTotal1.TabStop = False
        Me.txtOtherShotokuTotal1.Value = Nothing
        appearance26.TextVAlignAsString = "Middle"
        Me.lblSonotaKei1.Appearance = appearance26
        Me.lblSonotaKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKei1.JustifyFull = True
        Me.lblSonotaKei1.Location = New System.Drawing.Point(220, 910)
        Me.lblSonotaKei1.Name = "lblSonotaKei1"
        Me.lblSonotaKei1.Size = New System.Drawing.Size(20, KambenDefultRows)
        Me.lblSonotaKei1.TabIndex = 3041
        Me.lblSonotaKei1.Text = "計"
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine81.Location = New System.Drawing.Point(452, 737)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(264, 1)
        Me.JalnorexLine81.TabIndex = 3039
        Me.JalnorexLine81.TabStop = False
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.ONE
        Me.JalnorexLine82.Location = New System.Drawing.Point(1, 751)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine82.TabIndex = 3038
        Me.JalnorexLine82.TabStop = False
        appearance33.TextHAlignAsString = "Center"
        appearance33.TextVAlignAsString = "Middle"
        Me.lblSonotaKojoShotokuNo.Appearance = appearance33
        Me.lblSonotaKojoShotokuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaKojoShotokuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaKojoShotokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblSonotaKojoShotokuNo.Location = New System.Drawing.Point(585, 737)
        Me.lblSonotaKojoShotokuNo.Name = "lblSonotaKojoShotokuNo"
        Me.lblSonotaKojoShotokuNo.Size = New System.Drawing.Size(130, KambenDefultRows)
        Me.lblSonotaKojoShotokuNo.TabIndex = 3035
        Me.lblSonotaKojoShotokuNo.Text = "21"
        appearance36.TextHAlignAsString = "Center"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblSonotaShunyuKingakuNo.Appearance = appearance36
        Me.lblSonotaShunyuKingakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaShunyuKingakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaShunyuKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblSonotaShunyuKingakuNo.Location = New System.Drawing.Point(453, 737)
        Me.lblSonotaShunyuKingakuNo.Name = "lblSonotaShunyuKingakuNo"
        Me.lblSonotaShunyuKingakuNo.Size = New System.Drawing.Size(130, KambenDefultRows)
        Me.lblSonotaShunyuKingakuNo.TabIndex = 3034
        Me.lblSonotaShunyuKingakuNo.Text = "20"
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine76.Location = New System.Drawing.Point(322, 673)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine76.TabIndex = 3032
        Me.JalnorexLine76.TabStop = False
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TWO
        Me.JalnorexLine75.Location = New System.Drawing.Point(144, 673)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(1, 79)
        Me.JalnorexLine75.TabIndex = 3031
        Me.JalnorexLine75.TabStop = False
        appearance32.TextVAlignAsString = "Middle"
        Me.lblSonotaKojoShotoku1_2.Appearance = appearance32
        Me.lblSonotaKojoShotoku1_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSonotaKojoShotoku1_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSonotaKojoShotoku1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotaKojoShotoku1_2.JustifyFull = True
        Me.lblSonotaKojoShotoku1_2.Location = New System.Drawing.Point(587, 709)
        Me.lblSonotaKojoShotoku1_2.Name = "lblSonotaKojoShotoku1_2"
        Me.lblSonotaKojoShotoku1_2.Size = New System.Drawing.Size(128, 12)
        Me.lblSonotaKojoShotoku1_2.TabIndex = 3030
        Me.lblSonotaKojoShotoku1_2.Text = "所得税額"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblSanko1.Appearance = appearance37
        Me.lblSanko1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSanko1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSanko1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSanko1.JustifyFull = True
    End Sub

End Class
