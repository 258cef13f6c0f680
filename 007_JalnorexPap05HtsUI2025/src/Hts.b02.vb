Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShain3ninIkaGokeiNinzu
        '
        Me.txtShain3ninIkaGokeiNinzu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShain3ninIkaGokeiNinzu.Value = Nothing
        '
        'txtJoi1JuniGiketsusu
        '
        Me.txtJoi1JuniGiketsusu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJoi1JuniGiketsusu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJoi1JuniGiketsusu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJoi1JuniGiketsusu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtJoi1JuniGiketsusu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJoi1JuniGiketsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi1JuniGiketsusu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "0", "")
        Me.txtJoi1JuniGiketsusu.Location = New System.Drawing.Point(644, 112)
        Me.txtJoi1JuniGiketsusu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtJoi1JuniGiketsusu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtJoi1JuniGiketsusu.Name = "txtJoi1JuniGiketsusu"
        Me.txtJoi1JuniGiketsusu.ReadOnly = True
        Me.txtJoi1JuniGiketsusu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJoi1JuniGiketsusu.Size = New System.Drawing.Size(127, 24)
        Me.txtJoi1JuniGiketsusu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJoi1JuniGiketsusu.TabIndex = 8
        Me.txtJoi1JuniGiketsusu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtJoi1JuniGiketsusu.Value = Nothing
        '
        'txtKimatuGiketsuSosu2
        '
        Me.txtKimatuGiketsuSosu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatuGiketsuSosu2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKimatuGiketsuSosu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuGiketsuSosu2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuGiketsuSosu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatuGiketsuSosu2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuGiketsuSosu2.Location = New System.Drawing.Point(238, 141)
        Me.txtKimatuGiketsuSosu2.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatuGiketsuSosu2.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatuGiketsuSosu2.Name = "txtKimatuGiketsuSosu2"
        Me.txtKimatuGiketsuSosu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKimatuGiketsuSosu2.Size = New System.Drawing.Size(127, 17)
        Me.txtKimatuGiketsuSosu2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuGiketsuSosu2.TabIndex = 4
        Me.txtKimatuGiketsuSosu2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKimatuGiketsuSosu2.Value = Nothing
        '
        'lblTokuteiDozokuKaishaHanteiRate2
        '
        appearance19.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKaishaHanteiRate2.Appearance = appearance19
        Me.lblTokuteiDozokuKaishaHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKaishaHanteiRate2.JustifyFull = True
        Me.lblTokuteiDozokuKaishaHanteiRate2.Location = New System.Drawing.Point(438, 326)
        Me.lblTokuteiDozokuKaishaHanteiRate2.Name = "lblTokuteiDozokuKaishaHanteiRate2"
        Me.lblTokuteiDozokuKaishaHanteiRate2.Size = New System.Drawing.Size(176, 18)
        Me.lblTokuteiDozokuKaishaHanteiRate2.TabIndex = 1052
        Me.lblTokuteiDozokuKaishaHanteiRate2.Text = "((12)、(14)又は(16)のうち最も高い割合)"
        '
        'lblTokuteiDozokuKaishaHanteiRate1
        '
        appearance21.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuKaishaHanteiRate1.Appearance = appearance21
        Me.lblTokuteiDozokuKaishaHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuKaishaHanteiRate1.JustifyFull = True
        Me.lblTokuteiDozokuKaishaHanteiRate1.Location = New System.Drawing.Point(437, 305)
        Me.lblTokuteiDozokuKaishaHanteiRate1.Name = "lblTokuteiDozokuKaishaHanteiRate1"
        Me.lblTokuteiDozokuKaishaHanteiRate1.Size = New System.Drawing.Size(160, 18)
        Me.lblTokuteiDozokuKaishaHanteiRate1.TabIndex = 1051
        Me.lblTokuteiDozokuKaishaHanteiRate1.Text = "特定同族会社の判定割合"
        '
        'txtTokuteiDozokuShainHanteiRate
        '
        Me.txtTokuteiDozokuShainHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuShainHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiDozokuShainHanteiRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokuteiDozokuShainHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuShainHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuShainHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuShainHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiDozokuShainHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuShainHanteiRate.Location = New System.Drawing.Point(644, 262)
        Me.txtTokuteiDozokuShainHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtTokuteiDozokuShainHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtTokuteiDozokuShainHanteiRate.Name = "txtTokuteiDozokuShainHanteiRate"
        Me.txtTokuteiDozokuShainHanteiRate.ReadOnly = True
        Me.txtTokuteiDozokuShainHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiDozokuShainHanteiRate.Size = New System.Drawing.Size(127, 24)
        Me.txtTokuteiDozokuShainHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuShainHanteiRate.TabIndex = 1050
        Me.txtTokuteiDozokuShainHanteiRate.TabStop = False
        Me.txtTokuteiDozokuShainHanteiRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokuteiDozokuShainHanteiRate.Value = Nothing
        '
        'linTokuteiDozokuShainHanteiRate
        '
        Me.linTokuteiDozokuShainHanteiRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linTokuteiDozokuShainHanteiRate.Location = New System.Drawing.Point(575, 274)
        Me.linTokuteiDozokuShainHanteiRate.Name = "linTokuteiDozokuShainHanteiRate"
        Me.linTokuteiDozokuShainHanteiRate.Size = New System.Drawing.Size(25, 1)
        Me.linTokuteiDozokuShainHanteiRate.TabIndex = 1049
        Me.linTokuteiDozokuShainHanteiRate.TabStop = False
        '
        'lblTokuteiDozokuShainHanteiRate3
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuShainHanteiRate3.Appearance = appearance1
        Me.lblTokuteiDozokuShainHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuShainHanteiRate3.Location = New System.Drawing.Point(576, 278)
        Me.lblTokuteiDozokuShainHanteiRate3.Name = "lblTokuteiDozokuShainHanteiRate3"
        Me.lblTokuteiDozokuShainHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblTokuteiDozokuShainHanteiRate3.TabIndex = 1048
        Me.lblTokuteiDozokuShainHanteiRate3.Text = "(7)"
        '
        'lblTokuteiDozokuShainHanteiRate2
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuShainHanteiRate2.Appearance = appearance2
        Me.lblTokuteiDozokuShainHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuShainHanteiRate2.Location = New System.Drawing.Point(572, 260)
        Me.lblTokuteiDozokuShainHanteiRate2.Name = "lblTokuteiDozokuShainHanteiRate2"
        Me.lblTokuteiDozokuShainHanteiRate2.Size = New System.Drawing.Size(38, 14)
        Me.lblTokuteiDozokuShainHanteiRate2.TabIndex = 1047
        Me.lblTokuteiDozokuShainHanteiRate2.Text = "(15)"
        '
        'lblTokuteiDozokuShainHanteiRate1
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuShainHanteiRate1.Appearance = appearance3
        Me.lblTokuteiDozokuShainHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuShainHanteiRate1.Location = New System.Drawing.Point(437, 266)
        Me.lblTokuteiDozokuShainHanteiRate1.Name = "lblTokuteiDozokuShainHanteiRate1"
        Me.lblTokuteiDozokuShainHanteiRate1.Size = New System.Drawing.Size(139, 18)
        Me.lblTokuteiDozokuShainHanteiRate1.TabIndex = 1046
        Me.lblTokuteiDozokuShainHanteiRate1.Text = "社員の数による判定"
        '
        'lbl21ShainGokeiNinzu2
        '
        Me.lbl21ShainGokeiNinzu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21ShainGokeiNinzu2.Location = New System.Drawing.Point(437, 225)
        Me.lbl21ShainGokeiNinzu2.Name = "lbl21ShainGokeiNinzu2"
        Me.lbl21ShainGokeiNinzu2.Size = New System.Drawing.Size(177, 16)
        Me.lbl21ShainGokeiNinzu2.TabIndex = 1044
        Me.lbl21ShainGokeiNinzu2.Text = "の合計人数のうち最も多い数"
        '
        'lbl21ShainGokeiNinzu1
        '
        Me.lbl21ShainGokeiNinzu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21ShainGokeiNinzu1.JustifyFull = True
        Me.lbl21ShainGokeiNinzu1.Location = New System.Drawing.Point(437, 210)
        Me.lbl21ShainGokeiNinzu1.Name = "lbl21ShainGokeiNinzu1"
        Me.lbl21ShainGokeiNinzu1.Size = New System.Drawing.Size(177, 16)
        Me.lbl21ShainGokeiNinzu1.TabIndex = 1043
        Me.lbl21ShainGokeiNinzu1.Text = "(21)の社員の1人及びその同族関係者"
        '
        'txtTokuteiDozokuGiketsukenHanteiRate
        '
        Me.txtTokuteiDozokuGiketsukenHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuGiketsukenHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiDozokuGiketsukenHanteiRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuGiketsukenHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuGiketsukenHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Location = New System.Drawing.Point(715, 164)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtTokuteiDozokuGiketsukenHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Name = "txtTokuteiDozokuGiketsukenHanteiRate"
        Me.txtTokuteiDozokuGiketsukenHanteiRate.ReadOnly = True
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.TabIndex = 1041
        Me.txtTokuteiDozokuGiketsukenHanteiRate.TabStop = False
        Me.txtTokuteiDozokuGiketsukenHanteiRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokuteiDozokuGiketsukenHanteiRate.Value = Nothing
        '
        'lblTani5
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblTani5.Appearance = appearance4
        Me.lblTani5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani5.Location = New System.Drawing.Point(776, 152)
        Me.lblTani5.Name = "lblTani5"
        Me.lblTani5.Size = New System.Drawing.Size(16, 15)
        Me.lblTani5.TabIndex = 1042
        Me.lblTani5.Text = "％"
        '
        'linTokuteiDozokuGiketsukenHanteiRate
        '
        Me.linTokuteiDozokuGiketsukenHanteiRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linTokuteiDozokuGiketsukenHanteiRate.Location = New System.Drawing.Point(576, 176)
        Me.linTokuteiDozokuGiketsukenHanteiRate.Name = "linTokuteiDozokuGiketsukenHanteiRate"
        Me.linTokuteiDozokuGiketsukenHanteiRate.Size = New System.Drawing.Size(25, 1)
        Me.linTokuteiDozokuGiketsukenHanteiRate.TabIndex = 1040
        Me.linTokuteiDozokuGiketsukenHanteiRate.TabStop = False
        '
        'lblTokuteiDozokuGiketsukenHanteiRate3
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Appearance = appearance5
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Location = New System.Drawing.Point(576, 179)
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Name = "lblTokuteiDozokuGiketsukenHanteiRate3"
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.TabIndex = 1039
        Me.lblTokuteiDozokuGiketsukenHanteiRate3.Text = "(4)"
        '
        'lblTokuteiDozokuGiketsukenHanteiRate2
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Appearance = appearance6
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Location = New System.Drawing.Point(573, 161)
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Name = "lblTokuteiDozokuGiketsukenHanteiRate2"
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Size = New System.Drawing.Size(38, 14)
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.TabIndex = 1038
        Me.lblTokuteiDozokuGiketsukenHanteiRate2.Text = "(13)"
        '
        'lblTokuteiDozokuGiketsukenHanteiRate1
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Appearance = appearance7
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Location = New System.Drawing.Point(437, 167)
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Name = "lblTokuteiDozokuGiketsukenHanteiRate1"
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Size = New System.Drawing.Size(139, 18)
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.TabIndex = 1037
        Me.lblTokuteiDozokuGiketsukenHanteiRate1.Text = "議決権の数による判定"
        '
        'lblJoi1JuniGiketsusu
        '
        appearance8.TextHAlignAsString = "Center"
        Me.lblJoi1JuniGiketsusu.Appearance = appearance8
        Me.lblJoi1JuniGiketsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJoi1JuniGiketsusu.JustifyFull = True
        Me.lblJoi1JuniGiketsusu.Location = New System.Drawing.Point(437, 120)
        Me.lblJoi1JuniGiketsusu.Name = "lblJoi1JuniGiketsusu"
        Me.lblJoi1JuniGiketsusu.Size = New System.Drawing.Size(176, 16)
        Me.lblJoi1JuniGiketsusu.TabIndex = 1035
        Me.lblJoi1JuniGiketsusu.Text = "(22)の上位1順位の議決権の数"
        '
        'lblDozokuKaishaHanteiRate2
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblDozokuKaishaHanteiRate2.Appearance = appearance9
        Me.lblDozokuKaishaHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKaishaHanteiRate2.JustifyFull = True
        Me.lblDozokuKaishaHanteiRate2.Location = New System.Drawing.Point(29, 381)
        Me.lblDozokuKaishaHanteiRate2.Name = "lblDozokuKaishaHanteiRate2"
        Me.lblDozokuKaishaHanteiRate2.Size = New System.Drawing.Size(160, 18)
        Me.lblDozokuKaishaHanteiRate2.TabIndex = 1032
        Me.lblDozokuKaishaHanteiRate2.Text = "((3)、(6)又は(9)のうち最も高い割合)"
        '
        'lblDozokuKaishaHanteiRate1
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblDozokuKaishaHanteiRate1.Appearance = appearance10
        Me.lblDozokuKaishaHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuKaishaHanteiRate1.JustifyFull = True
        Me.lblDozokuKaishaHanteiRate1.Location = New System.Drawing.Point(29, 362)
        Me.lblDozokuKaishaHanteiRate1.Name = "lblDozokuKaishaHanteiRate1"
        Me.lblDozokuKaishaHanteiRate1.Size = New System.Drawing.Size(160, 18)
        Me.lblDozokuKaishaHanteiRate1.TabIndex = 1031
        Me.lblDozokuKaishaHanteiRate1.Text = "同族会社の判定割合"
        '
        'txtDozokuShainHanteiRate
        '
        Me.txtDozokuShainHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuShainHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDozokuShainHanteiRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDozokuShainHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuShainHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuShainHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuShainHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDozokuShainHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuShainHanteiRate.Location = New System.Drawing.Point(310, 328)
        Me.txtDozokuShainHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtDozokuShainHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtDozokuShainHanteiRate.Name = "txtDozokuShainHanteiRate"
        Me.txtDozokuShainHanteiRate.ReadOnly = True
        Me.txtDozokuShainHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDozokuShainHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtDozokuShainHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuShainHanteiRate.TabIndex = 1029
        Me.txtDozokuShainHanteiRate.TabStop = False
        Me.txtDozokuShainHanteiRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtDozokuShainHanteiRate.Value = Nothing
        '
        'lblTani3
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblTani3.Appearance = appearance11
        Me.lblTani3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani3.Location = New System.Drawing.Point(373, 326)
        Me.lblTani3.Name = "lblTani3"
        Me.lblTani3.Size = New System.Drawing.Size(17, 15)
        Me.lblTani3.TabIndex = 1030
        Me.lblTani3.Text = "％"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine2.Location = New System.Drawing.Point(170, 339)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine2.TabIndex = 1028
        Me.JalnorexLine2.TabStop = False
        '
        'lblDozokuShainHanteiRate3
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblDozokuShainHanteiRate3.Appearance = appearance12
        Me.lblDozokuShainHanteiRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuShainHanteiRate3.Location = New System.Drawing.Point(167, 343)
        Me.lblDozokuShainHanteiRate3.Name = "lblDozokuShainHanteiRate3"
        Me.lblDozokuShainHanteiRate3.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuShainHanteiRate3.TabIndex = 1027
        Me.lblDozokuShainHanteiRate3.Text = "(7)"
        '
        'lblDozokuShainHanteiRate2
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblDozokuShainHanteiRate2.Appearance = appearance13
        Me.lblDozokuShainHanteiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuShainHanteiRate2.Location = New System.Drawing.Point(167, 325)
        Me.lblDozokuShainHanteiRate2.Name = "lblDozokuShainHanteiRate2"
        Me.lblDozokuShainHanteiRate2.Size = New System.Drawing.Size(25, 14)
        Me.lblDozokuShainHanteiRate2.TabIndex = 1026
        Me.lblDozokuShainHanteiRate2.Text = "(8)"
        '
        'lblDozokuShainHanteiRate1
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblDozokuShainHanteiRate1.Appearance = appearance14
        Me.lblDozokuShainHanteiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDozokuShainHanteiRate1.Location = New System.Drawing.Point(29, 331)
        Me.lblDozokuShainHanteiRate1.Name = "lblDozokuShainHanteiRate1"
        Me.lblDozokuShainHanteiRate1.Size = New System.Drawing.Size(139, 18)
        Me.lblDozokuShainHanteiRate1.TabIndex = 1025
        Me.lblDozokuShainHanteiRate1.Text = "社員の数による判定"
        '
        'lblShain3ninIkaGokeiNinzu2
        '
        Me.lblShain3ninIkaGokeiNinzu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShain3ninIkaGokeiNinzu2.Location = New System.Drawing.Point(29, 302)
        Me.lblShain3ninIkaGokeiNinzu2.Name = "lblShain3ninIkaGokeiNinzu2"
        Me.lblShain3ninIkaGokeiNinzu2.Size = New System.Drawing.Size(168, 16)
        Me.lblShain3ninIkaGokeiNinzu2.TabIndex = 1023
        Me.lblShain3ninIkaGokeiNinzu2.Text = "者の合計人数のうち最も多い数"
        '
        'lblShain3ninIkaGokeiNinzu1
        '
        Me.lblShain3ninIkaGokeiNinzu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShain3ninIkaGokeiNinzu1.JustifyFull = True
        Me.lblShain3ninIkaGokeiNinzu1.Location = New System.Drawing.Point(29, 286)
        Me.lblShain3ninIkaGokeiNinzu1.Name = "lblShain3ninIkaGokeiNinzu1"
        Me.lblShain3ninIkaGokeiNinzu1.Size = New System.Drawing.Size(168, 16)
        Me.lblShain3ninIkaGokeiNinzu1.TabIndex = 1022
        Me.lblShain3ninIkaGokeiNinzu1.Text = "社員の3人以下及びこれらの同族関係"
        '
        'txtKimatuShainSosu
        '
        Me.txtKimatuShainSosu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatuShainSosu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKimatuShainSosu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuShainSosu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuShainSosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatuShainSosu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatuShainSosu.Location = New System.Drawing.Point(238, 248)
        Me.txtKimatuShainSosu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatuShainSosu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatuShainSosu.Name = "txtKimatuShainSosu"
        Me.txtKimatuShainSosu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKimatuShainSosu.Size = New System.Drawing.Size(127, 24)
        Me.txtKimatuShainSosu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKimatuShainSosu.TabIndex = 6
        Me.txtKimatuShainSosu.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKimatuShainSosu.Value = Nothing
        '
        'lblKimatuShainSosu
        '
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKimatuShainSosu.Appearance = appearance17
        Me.lblKimatuShainSosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatuShainSosu.JustifyFull = True
        Me.lblKimatuShainSosu.Location = New System.Drawing.Point(29, 251)
        Me.lblKimatuShainSosu.Name = "lblKimatuShainSosu"
        Me.lblKimatuShainSosu.Size = New System.Drawing.Size(160, 18)
        Me.lblKimatuShainSosu.TabIndex = 1020
        Me.lblKimatuShainSosu.Text = "期末現在の社員の総数"
        '
        'txtDozokuGiketsukenHanteiRate
        '
        Me.txtDozokuGiketsukenHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuGiketsukenHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDozokuGiketsukenHanteiRate.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtDozokuGiketsukenHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuGiketsukenHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuGiketsukenHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuGiketsukenHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDozokuGiketsukenHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuGiketsukenHanteiRate.Location = New System.Drawing.Point(310, 208)
        Me.txtDozokuGiketsukenHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtDozokuGiketsukenHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtDozokuGiketsukenHanteiRate.Name = "txtDozokuGiketsukenHanteiRate"
        Me.txtDozokuGiketsukenHanteiRate.ReadOnly = True
        Me.txtDozokuGiketsukenHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDozokuGiketsukenHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtDozokuGiketsukenHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuGiketsukenHanteiRate.TabIndex = 1018
        Me.txtDozokuGiketsukenHanteiRate.TabStop = False
        Me.txtDozokuGiketsukenHanteiRate.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtDozokuGiketsukenHanteiRate.Value = Nothing
        '
        'lblTani2
        '
        appearance18.TextVAlignAsString = "Middle"
        Me.lblTani2.Appearance = appearance18
        Me.lblTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani2.Location = New System.Drawing.Point(373, 206)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(17, 15)
        Me.lblTani2.TabIndex = 1019
        Me.lblTani2.Text = "％"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(170, 218)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(20, 1)
        Me.JalnorexLine22.TabIndex = 1017
        Me.JalnorexLine22.TabStop = False
    End Sub
#End Region

End Class
