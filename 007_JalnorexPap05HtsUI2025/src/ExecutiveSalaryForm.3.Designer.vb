Partial Public Class frmHtsC06x05x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineA1
        Me.JalnorexLine31.Location = New System.Drawing.Point(20, 1020)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine31.TabIndex = 830
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine33.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineA1
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 1170)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine33.TabIndex = 832
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.JalnorexLine34.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineA1
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 1220)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(810, 1)
        Me.JalnorexLine34.TabIndex = 833
        Me.JalnorexLine34.TabStop = False
        '
        'txtKigyoNenkinGaku
        '
        Me.txtKigyoNenkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKigyoNenkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKigyoNenkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKigyoNenkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKigyoNenkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKigyoNenkinGaku.Location = New System.Drawing.Point(250, 797)
        Me.txtKigyoNenkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKigyoNenkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKigyoNenkinGaku.Name = "txtKigyoNenkinGaku"
        Me.txtKigyoNenkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ExitOnLast, GrapeCity.Win.Input.KeyActions.ExitOnFirst})
        Me.txtKigyoNenkinGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKigyoNenkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKigyoNenkinGaku.TabIndex = 6
        Me.txtKigyoNenkinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKigyoNenkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKigyoNenkinGaku.Value = Nothing
        '
        'txtKinroKyufuShintakuGaku
        '
        Me.txtKinroKyufuShintakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKinroKyufuShintakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKinroKyufuShintakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKinroKyufuShintakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKinroKyufuShintakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinroKyufuShintakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKinroKyufuShintakuGaku.Location = New System.Drawing.Point(250, 897)
        Me.txtKinroKyufuShintakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKinroKyufuShintakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKinroKyufuShintakuGaku.Name = "txtKinroKyufuShintakuGaku"
        Me.txtKinroKyufuShintakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ExitOnLast, GrapeCity.Win.Input.KeyActions.ExitOnFirst})
        Me.txtKinroKyufuShintakuGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKinroKyufuShintakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKinroKyufuShintakuGaku.TabIndex = 8
        Me.txtKinroKyufuShintakuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKinroKyufuShintakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKinroKyufuShintakuGaku.Value = Nothing
        '
        'txtKinroKikinShintakuGaku
        '
        Me.txtKinroKikinShintakuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKinroKikinShintakuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKinroKikinShintakuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKinroKikinShintakuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKinroKikinShintakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKinroKikinShintakuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKinroKikinShintakuGaku.Location = New System.Drawing.Point(250, 947)
        Me.txtKinroKikinShintakuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKinroKikinShintakuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKinroKikinShintakuGaku.Name = "txtKinroKikinShintakuGaku"
        Me.txtKinroKikinShintakuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ExitOnLast, GrapeCity.Win.Input.KeyActions.ExitOnFirst})
        Me.txtKinroKikinShintakuGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKinroKikinShintakuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKinroKikinShintakuGaku.TabIndex = 9
        Me.txtKinroKikinShintakuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKinroKikinShintakuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKinroKikinShintakuGaku.Value = Nothing
        '
        'lblKakekin1
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKakekin1.Appearance = Appearance17
        Me.lblKakekin1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakekin1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakekin1.Location = New System.Drawing.Point(224, 671)
        Me.lblKakekin1.Name = "lblKakekin1"
        Me.lblKakekin1.Size = New System.Drawing.Size(23, 49)
        Me.lblKakekin1.TabIndex = 842
        Me.lblKakekin1.Text = "１"
        '
        'lblKakekin2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKakekin2.Appearance = Appearance21
        Me.lblKakekin2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakekin2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakekin2.Location = New System.Drawing.Point(224, 721)
        Me.lblKakekin2.Name = "lblKakekin2"
        Me.lblKakekin2.Size = New System.Drawing.Size(23, 49)
        Me.lblKakekin2.TabIndex = 843
        Me.lblKakekin2.Text = "２"
        '
        'lblKakekin3
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKakekin3.Appearance = Appearance15
        Me.lblKakekin3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakekin3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakekin3.Location = New System.Drawing.Point(224, 771)
        Me.lblKakekin3.Name = "lblKakekin3"
        Me.lblKakekin3.Size = New System.Drawing.Size(23, 49)
        Me.lblKakekin3.TabIndex = 844
        Me.lblKakekin3.Text = "３"
        '
        'lblKinroKyufuShintakuGakuNo
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKinroKyufuShintakuGakuNo.Appearance = Appearance23
        Me.lblKinroKyufuShintakuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKyufuShintakuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKyufuShintakuGakuNo.Location = New System.Drawing.Point(224, 871)
        Me.lblKinroKyufuShintakuGakuNo.Name = "lblKinroKyufuShintakuGakuNo"
        Me.lblKinroKyufuShintakuGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKinroKyufuShintakuGakuNo.TabIndex = 845
        Me.lblKinroKyufuShintakuGakuNo.Text = "５"
        '
        'lblKinroKikinShintakuGakuNo
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKinroKikinShintakuGakuNo.Appearance = Appearance19
        Me.lblKinroKikinShintakuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKinroKikinShintakuGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKinroKikinShintakuGakuNo.Location = New System.Drawing.Point(224, 921)
        Me.lblKinroKikinShintakuGakuNo.Name = "lblKinroKikinShintakuGakuNo"
        Me.lblKinroKikinShintakuGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKinroKikinShintakuGakuNo.TabIndex = 846
        Me.lblKinroKikinShintakuGakuNo.Text = "６"
        '
        'lblKoseiKikinFutanGakuNo
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKoseiKikinFutanGakuNo.Appearance = Appearance28
        Me.lblKoseiKikinFutanGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinFutanGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinFutanGakuNo.Location = New System.Drawing.Point(224, 971)
        Me.lblKoseiKikinFutanGakuNo.Name = "lblKoseiKikinFutanGakuNo"
        Me.lblKoseiKikinFutanGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKoseiKikinFutanGakuNo.TabIndex = 847
        Me.lblKoseiKikinFutanGakuNo.Text = "７"
        '
        'lblKoseiKikinSogakuNo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKoseiKikinSogakuNo.Appearance = Appearance29
        Me.lblKoseiKikinSogakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinSogakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinSogakuNo.Location = New System.Drawing.Point(224, 1021)
        Me.lblKoseiKikinSogakuNo.Name = "lblKoseiKikinSogakuNo"
        Me.lblKoseiKikinSogakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKoseiKikinSogakuNo.TabIndex = 848
        Me.lblKoseiKikinSogakuNo.Text = "８"
        '
        'lblKoseiKikinDaikoGakuNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKoseiKikinDaikoGakuNo.Appearance = Appearance30
        Me.lblKoseiKikinDaikoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinDaikoGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinDaikoGakuNo.Location = New System.Drawing.Point(224, 1071)
        Me.lblKoseiKikinDaikoGakuNo.Name = "lblKoseiKikinDaikoGakuNo"
        Me.lblKoseiKikinDaikoGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKoseiKikinDaikoGakuNo.TabIndex = 849
        Me.lblKoseiKikinDaikoGakuNo.Text = "９"
        '
        'lblTekikakuTaishokuNennkinGakuNo
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTekikakuTaishokuNennkinGakuNo.Appearance = Appearance31
        Me.lblTekikakuTaishokuNennkinGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuTaishokuNennkinGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuTaishokuNennkinGakuNo.Location = New System.Drawing.Point(224, 1121)
        Me.lblTekikakuTaishokuNennkinGakuNo.Name = "lblTekikakuTaishokuNennkinGakuNo"
        Me.lblTekikakuTaishokuNennkinGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblTekikakuTaishokuNennkinGakuNo.TabIndex = 850
        Me.lblTekikakuTaishokuNennkinGakuNo.Text = "１０"
        '
        'txtKoseiKikinSogaku
        '
        Me.txtKoseiKikinSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKikinSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoseiKikinSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKikinSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinSogaku.Location = New System.Drawing.Point(250, 1047)
        Me.txtKoseiKikinSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKikinSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKikinSogaku.Name = "txtKoseiKikinSogaku"
        Me.txtKoseiKikinSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ExitOnLast, GrapeCity.Win.Input.KeyActions.ExitOnFirst})
        Me.txtKoseiKikinSogaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKoseiKikinSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinSogaku.TabIndex = 10
        Me.txtKoseiKikinSogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiKikinSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiKikinSogaku.Value = Nothing
        '
        'txtKoseiKikinDaikoGaku
        '
        Me.txtKoseiKikinDaikoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKikinDaikoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoseiKikinDaikoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinDaikoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinDaikoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKikinDaikoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKikinDaikoGaku.Location = New System.Drawing.Point(250, 1097)
        Me.txtKoseiKikinDaikoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKikinDaikoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKikinDaikoGaku.Name = "txtKoseiKikinDaikoGaku"
        Me.txtKoseiKikinDaikoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.DropDown, GrapeCity.Win.Input.KeyActions.ExitOnLast, GrapeCity.Win.Input.KeyActions.ExitOnFirst})
        Me.txtKoseiKikinDaikoGaku.Size = New System.Drawing.Size(144, 21)
        Me.txtKoseiKikinDaikoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Disabled, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKikinDaikoGaku.TabIndex = 11
        Me.txtKoseiKikinDaikoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiKikinDaikoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiKikinDaikoGaku.Value = Nothing
        '
        'lblKakuteiKyufuKigyoNenkinHaraiGakuNo
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Appearance = Appearance38
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.JustifyFull = True
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Location = New System.Drawing.Point(636, 721)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Name = "lblKakuteiKyufuKigyoNenkinHaraiGakuNo"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.TabIndex = 864
        Me.lblKakuteiKyufuKigyoNenkinHaraiGakuNo.Text = "１２"
        '
        'lblTekikakuNenkinHaraiGakuNo
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTekikakuNenkinHaraiGakuNo.Appearance = Appearance39
        Me.lblTekikakuNenkinHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinHaraiGakuNo.JustifyFull = True
        Me.lblTekikakuNenkinHaraiGakuNo.Location = New System.Drawing.Point(636, 771)
        Me.lblTekikakuNenkinHaraiGakuNo.Name = "lblTekikakuNenkinHaraiGakuNo"
        Me.lblTekikakuNenkinHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblTekikakuNenkinHaraiGakuNo.TabIndex = 865
        Me.lblTekikakuNenkinHaraiGakuNo.Text = "１３"
        '
        'lblTokuteiTaishokuKyosaiHaraiGakuNo
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Appearance = Appearance40
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.JustifyFull = True
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Location = New System.Drawing.Point(636, 821)
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Name = "lblTokuteiTaishokuKyosaiHaraiGakuNo"
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.TabIndex = 866
        Me.lblTokuteiTaishokuKyosaiHaraiGakuNo.Text = "１４"
        '
        'lblTekikakuNenkinRyuhoIkanGakuNo
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Appearance = Appearance41
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.JustifyFull = True
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Location = New System.Drawing.Point(636, 871)
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Name = "lblTekikakuNenkinRyuhoIkanGakuNo"
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.TabIndex = 867
        Me.lblTekikakuNenkinRyuhoIkanGakuNo.Text = "１５"
        '
        'lblKigyoNenkinKobetsuHaraiGakuNo
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Appearance = Appearance37
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.JustifyFull = True
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Location = New System.Drawing.Point(636, 921)
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Name = "lblKigyoNenkinKobetsuHaraiGakuNo"
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Size = New System.Drawing.Size(23, 49)
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.TabIndex = 868
        Me.lblKigyoNenkinKobetsuHaraiGakuNo.Text = "１６"
        '
        'lblMaru5
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblMaru5.Appearance = Appearance46
        Me.lblMaru5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru5.Location = New System.Drawing.Point(640, 1038)
        Me.lblMaru5.Name = "lblMaru5"
        Me.lblMaru5.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru5.TabIndex = 870
        Me.lblMaru5.Text = "⑤"
        '
        'lblMaru6
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblMaru6.Appearance = Appearance48
        Me.lblMaru6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMaru6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaru6.Location = New System.Drawing.Point(640, 1188)
        Me.lblMaru6.Name = "lblMaru6"
        Me.lblMaru6.Size = New System.Drawing.Size(16, 16)
        Me.lblMaru6.TabIndex = 871
        Me.lblMaru6.Text = "⑥"
        '
        'lblKakuteiKyufuKigyoNenkinGaku2
        '
        Appearance49.TextVAlignAsString = "Top"
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Appearance = Appearance49
        Me.lblKakuteiKyufuKigyoNenkinGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Location = New System.Drawing.Point(6, 749)
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Name = "lblKakuteiKyufuKigyoNenkinGaku2"
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Size = New System.Drawing.Size(220, 21)
        Me.lblKakuteiKyufuKigyoNenkinGaku2.TabIndex = 873
        Me.lblKakuteiKyufuKigyoNenkinGaku2.Text = "掛金又は保険料"
        '
        'lblKoseiKikinHaraiGaku1
        '
        Appearance42.TextVAlignAsString = "Bottom"
        Me.lblKoseiKikinHaraiGaku1.Appearance = Appearance42
        Me.lblKoseiKikinHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinHaraiGaku1.Location = New System.Drawing.Point(397, 671)
        Me.lblKoseiKikinHaraiGaku1.Name = "lblKoseiKikinHaraiGaku1"
        Me.lblKoseiKikinHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblKoseiKikinHaraiGaku1.TabIndex = 874
        Me.lblKoseiKikinHaraiGaku1.Text = "適格年金返還金額のうち厚生年金基金"
        '
        'lblKoseiKikinHaraiGaku2
        '
        Appearance47.TextVAlignAsString = "Top"
        Me.lblKoseiKikinHaraiGaku2.Appearance = Appearance47
        Me.lblKoseiKikinHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKikinHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKikinHaraiGaku2.Location = New System.Drawing.Point(397, 699)
        Me.lblKoseiKikinHaraiGaku2.Name = "lblKoseiKikinHaraiGaku2"
        Me.lblKoseiKikinHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblKoseiKikinHaraiGaku2.TabIndex = 875
        Me.lblKoseiKikinHaraiGaku2.Text = "への事業主払込相当額"
        '
        'lblKakuteiKyufuKigyoNenkinHaraiGaku1
        '
        Appearance43.TextVAlignAsString = "Bottom"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Appearance = Appearance43
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Location = New System.Drawing.Point(397, 721)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Name = "lblKakuteiKyufuKigyoNenkinHaraiGaku1"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.TabIndex = 876
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku1.Text = "適格年金返還金額のうち確定給付"
        '
        'lblKakuteiKyufuKigyoNenkinHaraiGaku2
        '
        Appearance44.TextVAlignAsString = "Top"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Appearance = Appearance44
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Location = New System.Drawing.Point(397, 749)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Name = "lblKakuteiKyufuKigyoNenkinHaraiGaku2"
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.TabIndex = 877
        Me.lblKakuteiKyufuKigyoNenkinHaraiGaku2.Text = "企業年金基金への事業主払込相当額"
        '
        'lblTekikakuNenkinHaraiGaku1
        '
        Appearance50.TextVAlignAsString = "Bottom"
        Me.lblTekikakuNenkinHaraiGaku1.Appearance = Appearance50
        Me.lblTekikakuNenkinHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinHaraiGaku1.Location = New System.Drawing.Point(397, 771)
        Me.lblTekikakuNenkinHaraiGaku1.Name = "lblTekikakuNenkinHaraiGaku1"
        Me.lblTekikakuNenkinHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblTekikakuNenkinHaraiGaku1.TabIndex = 878
        Me.lblTekikakuNenkinHaraiGaku1.Text = "適格年金返還金額のうち他の適格年金"
        '
        'lblTekikakuNenkinHaraiGaku2
        '
        Appearance51.TextVAlignAsString = "Top"
        Me.lblTekikakuNenkinHaraiGaku2.Appearance = Appearance51
        Me.lblTekikakuNenkinHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekikakuNenkinHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekikakuNenkinHaraiGaku2.Location = New System.Drawing.Point(397, 799)
        Me.lblTekikakuNenkinHaraiGaku2.Name = "lblTekikakuNenkinHaraiGaku2"
        Me.lblTekikakuNenkinHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblTekikakuNenkinHaraiGaku2.TabIndex = 879
        Me.lblTekikakuNenkinHaraiGaku2.Text = "への事業主払込相当額"
        '
        'lblTokuteiTaishokuKyosaiHaraiGaku1
        '
        Appearance52.TextVAlignAsString = "Bottom"
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Appearance = Appearance52
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Location = New System.Drawing.Point(397, 821)
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Name = "lblTokuteiTaishokuKyosaiHaraiGaku1"
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Size = New System.Drawing.Size(238, 22)
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.TabIndex = 880
        Me.lblTokuteiTaishokuKyosaiHaraiGaku1.Text = "適格年金返還金額のうち特定退職金"
        '
        'lblTokuteiTaishokuKyosaiHaraiGaku2
        '
        Appearance53.TextVAlignAsString = "Top"
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Appearance = Appearance53
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Location = New System.Drawing.Point(397, 849)
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Name = "lblTokuteiTaishokuKyosaiHaraiGaku2"
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Size = New System.Drawing.Size(238, 21)
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.TabIndex = 881
        Me.lblTokuteiTaishokuKyosaiHaraiGaku2.Text = "共済への事業主払込相当額"
    End Sub

End Class
