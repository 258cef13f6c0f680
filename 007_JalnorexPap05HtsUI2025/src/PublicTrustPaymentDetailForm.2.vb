Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB14x02
    Inherits frmHtsTreePageBase
#Region "フォームの初期化"

    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.MainPanel.Controls.Add(Me.lblKoekiKifuGakuTotalNo25)
        Me.MainPanel.Controls.Add(Me.txtKoekiOtherKifuGaku)
        Me.MainPanel.Controls.Add(Me.lblKoekiOtherKifuGaku)
        Me.MainPanel.Controls.Add(Me.txtKoekiRishiKuriireGaku)
        Me.MainPanel.Controls.Add(Me.lblKoekiRishiKuriireGakuNo23)
        Me.MainPanel.Controls.Add(Me.JalnorexLine21)
        Me.MainPanel.Controls.Add(Me.JalnorexLine20)
        Me.MainPanel.Controls.Add(Me.JalnorexLine19)
        Me.MainPanel.Controls.Add(Me.JalnorexLine17)
        Me.MainPanel.Controls.Add(Me.txtOtherRenketsuHojinKifuGaku)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuTotal2)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuTotal1)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuTotalNo6)
        Me.MainPanel.Controls.Add(Me.txtOtherKifuGakuTotal)
        Me.MainPanel.Controls.Add(Me.lblOtherRenketsuHojinKifuGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine16)
        Me.MainPanel.Controls.Add(Me.lblOtherRenketsuHojinKifuGakuNo5)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuSubTotal2)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuSubTotal1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine15)
        Me.MainPanel.Controls.Add(Me.lblOtherKifuGakuSubTotalNo4)
        Me.MainPanel.Controls.Add(Me.txtOtherKifuGakuSubTotal)
        Me.MainPanel.Controls.Add(Me.txtOtherOtherKifuGaku)
        Me.MainPanel.Controls.Add(Me.lblOtherOtherKifuGaku)
        Me.MainPanel.Controls.Add(Me.JalnorexLine14)
        Me.MainPanel.Controls.Add(Me.lblOtherOtherKifuGakuNo3)
        Me.MainPanel.Controls.Add(Me.lblOtherTokuteiHojinKifuGaku2)
        Me.MainPanel.Controls.Add(Me.lblOtherTokuteiHojinKifuGaku1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine13)
        Me.MainPanel.Controls.Add(Me.lblOtherTokuteiHojinKifuGakuNo2)
        Me.MainPanel.Controls.Add(Me.txtOtherTokuteiHojinKifuGaku)
        Me.MainPanel.Controls.Add(Me.lblShisyutsuKifukingaku2)
        Me.MainPanel.Controls.Add(Me.lblSonkinSannyuGendogakuKeisan2)
        Me.MainPanel.Controls.Add(Me.JalnorexLine11)
        Me.MainPanel.Controls.Add(Me.JalnorexLine12)
        Me.MainPanel.Controls.Add(Me.lblOtherShiteiKifuGaku12)
        Me.MainPanel.Controls.Add(Me.lblShisyutsuKifukingaku1)
        Me.MainPanel.Controls.Add(Me.lblSonkinSannyuGendogakuKeisan1)
        Me.MainPanel.Controls.Add(Me.lblOtherShiteiKifuGaku11)
        Me.MainPanel.Controls.Add(Me.CurrencyLabel1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine7)
        Me.MainPanel.Controls.Add(Me.lblOtherShiteiKifuGaku1No1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine6)
        Me.MainPanel.Controls.Add(Me.txtOtherShiteiKifuGaku1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine4)
        Me.MainPanel.Controls.Add(Me.JalnorexLine1)
        Me.MainPanel.Controls.Add(Me.JalnorexLine5)
        Me.MainPanel.Controls.Add(Me.JalnorexLine8)
        Me.MainPanel.Controls.Add(Me.JalnorexLine9)
        Me.MainPanel.Controls.Add(Me.JalnorexLine10)
        Me.MainPanel.Controls.Add(Me.JalnorexLine18)
        Me.MainPanel.Controls.Add(Me.lblKoekiRishiKuriireGaku)
        Me.MainPanel.Controls.Add(Me.lblOtherSonkinSannyuLimitGaku1)
        Me.MainPanel.Controls.Add(Me.gpbKoekiShishutsumaeShotokuPercentKbn)
        Me.MainPanel.Controls.Add(Me.lblKoekiShishutsumaeShotokuPercentGaku1)
        Me.MainPanel.Controls.Add(Me.lblKoekiMinashiKifuGaku)
        Me.MainPanel.Controls.Add(Me.lblKoekiMinashiKifuGakuNo26)
        Me.MainPanel.Controls.Add(Me.pnlKoeki)
        Me.MainPanel.Controls.Add(Me.lblOtherShihonGaku2)
        Me.MainPanel.Controls.Add(Me.lblOtherShihonGaku)
        Me.MainPanel.Location = New System.Drawing.Point(4, 40)
        Me.MainPanel.Name = "pnlHtsB14x02"
        Me.MainPanel.Size = New System.Drawing.Size(838, 472)
        Me.MainPanel.TabIndex = 0
        '
        'txtOtherSonkinFusannyuGaku
        '
        Me.txtOtherSonkinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSonkinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSonkinFusannyuGaku.DisplayFormat.NullText = ""
        Me.txtOtherSonkinFusannyuGaku.DisplayFormat.ZeroText = "-"
        Me.txtOtherSonkinFusannyuGaku.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinFusannyuGaku.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinFusannyuGaku.Format.NullText = ""
        Me.txtOtherSonkinFusannyuGaku.Format.ZeroText = "-"
        Me.txtOtherSonkinFusannyuGaku.Location = New System.Drawing.Point(272, 989)
        Me.txtOtherSonkinFusannyuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherSonkinFusannyuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherSonkinFusannyuGaku.Name = "txtOtherSonkinFusannyuGaku"
        Me.txtOtherSonkinFusannyuGaku.ReadOnly = True
        Me.txtOtherSonkinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherSonkinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinFusannyuGaku.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinFusannyuGaku.Spin.Enabled = True
        Me.txtOtherSonkinFusannyuGaku.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinFusannyuGaku.TabIndex = 5
        Me.txtOtherSonkinFusannyuGaku.Value = Nothing
        '
        'txtOtherSonkinSannyuGaku
        '
        Me.txtOtherSonkinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSonkinSannyuGaku.DisplayFormat.NullText = ""
        Me.txtOtherSonkinSannyuGaku.DisplayFormat.ZeroText = "-"
        Me.txtOtherSonkinSannyuGaku.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinSannyuGaku.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinSannyuGaku.Format.NullText = ""
        Me.txtOtherSonkinSannyuGaku.Format.ZeroText = "-"
        Me.txtOtherSonkinSannyuGaku.Location = New System.Drawing.Point(272, 827)
        Me.txtOtherSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherSonkinSannyuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherSonkinSannyuGaku.Name = "txtOtherSonkinSannyuGaku"
        Me.txtOtherSonkinSannyuGaku.ReadOnly = True
        Me.txtOtherSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherSonkinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinSannyuGaku.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinSannyuGaku.Spin.Enabled = True
        Me.txtOtherSonkinSannyuGaku.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinSannyuGaku.TabIndex = 3
        Me.txtOtherSonkinSannyuGaku.Value = Nothing
        '
        'txtOtherShishutsumaeShotokuPercentGakuBunshi
        '
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.DisplayFormat.NullText = ""
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.DisplayFormat.ZeroText = "-"
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Format.NullText = ""
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Format.ZeroText = "-"
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Location = New System.Drawing.Point(119, 384)
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Name = "txtOtherShishutsumaeShotokuPercentGakuBunshi"
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.ReadOnly = True
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Size = New System.Drawing.Size(32, 15)
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Spin.Enabled = True
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.TabIndex = 0
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.TabStop = False
        Me.txtOtherShishutsumaeShotokuPercentGakuBunshi.Value = Nothing
        '
        'lblOtherShihonTukiAmbunGakuSub1_3
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Appearance = appearance5
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblOtherShihonTukiAmbunGakuSub1_3.JustifyPaddingLeft = 1
        Me.lblOtherShihonTukiAmbunGakuSub1_3.JustifyPaddingRight = 1
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Location = New System.Drawing.Point(111, 744)
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Name = "lblOtherShihonTukiAmbunGakuSub1_3"
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Size = New System.Drawing.Size(36, 13)
        Me.lblOtherShihonTukiAmbunGakuSub1_3.TabIndex = 1099
        Me.lblOtherShihonTukiAmbunGakuSub1_3.Text = "1,000"
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.L
        Me.JalnorexLine67.Location = New System.Drawing.Point(49, 760)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(361, 1)
        Me.JalnorexLine67.TabIndex = 1074
        Me.JalnorexLine67.TabStop = False
        '
        'txtOtherShihonTukiAmbunGakuSub1Bunshi
        '
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DisplayFormat.NullText = ""
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DisplayFormat.ZeroText = "-"
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Format.NullText = ""
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Format.ZeroText = "-"
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Location = New System.Drawing.Point(112, 726)
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Name = "txtOtherShihonTukiAmbunGakuSub1Bunshi"
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.ReadOnly = True
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Size = New System.Drawing.Size(32, 15)
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Spin.Enabled = True
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.TabIndex = 1116
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.TabStop = False
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherShihonTukiAmbunGakuSub1Bunshi.Value = Nothing
        '
        'txtOtherShishutsumaeShotokuGakuSubBunshi
        '
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DisplayFormat.NullText = ""
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DisplayFormat.ZeroText = "-"
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Format.NullText = ""
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Format.ZeroText = "-"
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Location = New System.Drawing.Point(143, 672)
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Name = "txtOtherShishutsumaeShotokuGakuSubBunshi"
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.ReadOnly = True
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Size = New System.Drawing.Size(32, 15)
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Spin.Enabled = True
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.TabIndex = 1115
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.TabStop = False
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherShishutsumaeShotokuGakuSubBunshi.Value = Nothing
        '
        'txtOtherSonkinSannyuLimitGakuBumbo
        '
        Me.txtOtherSonkinSannyuLimitGakuBumbo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinSannyuLimitGakuBumbo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinSannyuLimitGakuBumbo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DisplayFormat.CustomFormat = "##"
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DisplayFormat.NullText = ""
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DisplayFormat.ZeroText = "-"
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinSannyuLimitGakuBumbo.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Format.NullText = ""
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Format.ZeroText = "-"
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Location = New System.Drawing.Point(161, 628)
        Me.txtOtherSonkinSannyuLimitGakuBumbo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtOtherSonkinSannyuLimitGakuBumbo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Name = "txtOtherSonkinSannyuLimitGakuBumbo"
        Me.txtOtherSonkinSannyuLimitGakuBumbo.ReadOnly = True
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Size = New System.Drawing.Size(18, 15)
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Spin.Enabled = True
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherSonkinSannyuLimitGakuBumbo.TabIndex = 1114
        Me.txtOtherSonkinSannyuLimitGakuBumbo.TabStop = False
        Me.txtOtherSonkinSannyuLimitGakuBumbo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtOtherSonkinSannyuLimitGakuBumbo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherSonkinSannyuLimitGakuBumbo.Value = Nothing
        '
        'txtOtherShotokuKariTotal
        '
        Me.txtOtherShotokuKariTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherShotokuKariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShotokuKariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherShotokuKariTotal.DisplayFormat.NullText = ""
        Me.txtOtherShotokuKariTotal.DisplayFormat.ZeroText = "-"
        Me.txtOtherShotokuKariTotal.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShotokuKariTotal.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShotokuKariTotal.Format.NullText = ""
        Me.txtOtherShotokuKariTotal.Format.ZeroText = "-"
        Me.txtOtherShotokuKariTotal.Location = New System.Drawing.Point(272, 292)
        Me.txtOtherShotokuKariTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShotokuKariTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShotokuKariTotal.Name = "txtOtherShotokuKariTotal"
        Me.txtOtherShotokuKariTotal.ReadOnly = True
        Me.txtOtherShotokuKariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtOtherShotokuKariTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShotokuKariTotal.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtOtherShotokuKariTotal.Spin.Enabled = True
        Me.txtOtherShotokuKariTotal.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtOtherShotokuKariTotal.TabIndex = 2
        Me.txtOtherShotokuKariTotal.Value = Nothing
        '
        'txtKoekiShotokuKariTotal
        '
        Me.txtKoekiShotokuKariTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKoekiShotokuKariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiShotokuKariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoekiShotokuKariTotal.DisplayFormat.NullText = ""
        Me.txtKoekiShotokuKariTotal.DisplayFormat.ZeroText = "-"
        Me.txtKoekiShotokuKariTotal.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtKoekiShotokuKariTotal.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtKoekiShotokuKariTotal.Format.NullText = ""
        Me.txtKoekiShotokuKariTotal.Format.ZeroText = "-"
        Me.txtKoekiShotokuKariTotal.Location = New System.Drawing.Point(681, 259)
        Me.txtKoekiShotokuKariTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiShotokuKariTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiShotokuKariTotal.Name = "txtKoekiShotokuKariTotal"
        Me.txtKoekiShotokuKariTotal.ReadOnly = True
        Me.txtKoekiShotokuKariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKoekiShotokuKariTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiShotokuKariTotal.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtKoekiShotokuKariTotal.Spin.Enabled = True
        Me.txtKoekiShotokuKariTotal.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtKoekiShotokuKariTotal.TabIndex = 10
        Me.txtKoekiShotokuKariTotal.Value = Nothing
        '
        'lblKoekiSonkinFusannyuKokugaiKifuGaku1_1
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Bottom"
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Appearance = appearance9
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Location = New System.Drawing.Point(430, 1032)
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Name = "lblKoekiSonkinFusannyuKokugaiKifuGaku1_1"
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.TabIndex = 1110
        Me.lblKoekiSonkinFusannyuKokugaiKifuGaku1_1.Text = "国外関連者に対する寄附金額及び完全" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支配関係がある法人に対する寄附金額"
        '
        'lblKoekiKokugaiKifuGaku2
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblKoekiKokugaiKifuGaku2.Appearance = appearance17
        Me.lblKoekiKokugaiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiKifuGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiKokugaiKifuGaku2.JustifyPaddingRight = 5
        Me.lblKoekiKokugaiKifuGaku2.Location = New System.Drawing.Point(411, 830)
        Me.lblKoekiKokugaiKifuGaku2.Name = "lblKoekiKokugaiKifuGaku2"
        Me.lblKoekiKokugaiKifuGaku2.Size = New System.Drawing.Size(249, 58)
        Me.lblKoekiKokugaiKifuGaku2.TabIndex = 1109
        Me.lblKoekiKokugaiKifuGaku2.Text = "国外関連者に対する寄附金額及び完全" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "支配関係がある法人に対する寄附金額"
        '
        'pnlKoekiNinteiTokuteiKbn
        '
        Me.pnlKoekiNinteiTokuteiKbn.Controls.Add(Me.optGaito)
        Me.pnlKoekiNinteiTokuteiKbn.Controls.Add(Me.optHiGaito)
        Me.pnlKoekiNinteiTokuteiKbn.Location = New System.Drawing.Point(681, 90)
        Me.pnlKoekiNinteiTokuteiKbn.Name = "pnlKoekiNinteiTokuteiKbn"
        Me.pnlKoekiNinteiTokuteiKbn.Size = New System.Drawing.Size(137, 21)
        Me.pnlKoekiNinteiTokuteiKbn.TabIndex = 7
        '
        'optGaito
        '
        Me.optGaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGaito.Location = New System.Drawing.Point(77, 1)
        Me.optGaito.Name = "optGaito"
        Me.optGaito.Size = New System.Drawing.Size(51, 19)
        Me.optGaito.TabIndex = 1
        Me.optGaito.Text = "該当"
        '
        'optHiGaito
        '
        Me.optHiGaito.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optHiGaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHiGaito.Location = New System.Drawing.Point(10, 1)
        Me.optHiGaito.Name = "optHiGaito"
        Me.optHiGaito.Size = New System.Drawing.Size(67, 19)
        Me.optHiGaito.TabIndex = 0
        Me.optHiGaito.Text = "非該当"
        Me.optHiGaito.UseVisualStyleBackColor = False
        '
        'lblKoekiNinteiTokuteiKbn
        '
        appearance20.TextHAlignAsString = "Center"
        appearance20.TextVAlignAsString = "Middle"
        Me.lblKoekiNinteiTokuteiKbn.Appearance = appearance20
        Me.lblKoekiNinteiTokuteiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiNinteiTokuteiKbn.JustifyFull = True
        Me.lblKoekiNinteiTokuteiKbn.JustifyPaddingLeft = 5
        Me.lblKoekiNinteiTokuteiKbn.JustifyPaddingRight = 5
        Me.lblKoekiNinteiTokuteiKbn.Location = New System.Drawing.Point(448, 88)
        Me.lblKoekiNinteiTokuteiKbn.Name = "lblKoekiNinteiTokuteiKbn"
        Me.lblKoekiNinteiTokuteiKbn.Size = New System.Drawing.Size(212, 25)
        Me.lblKoekiNinteiTokuteiKbn.TabIndex = 1108
        Me.lblKoekiNinteiTokuteiKbn.Text = "（認定特定非営利活動法人）"
        '
        'txtKoekiMinashiKifuGaku
        '
        Me.txtKoekiMinashiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiMinashiKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKoekiMinashiKifuGaku.DisplayFormat.NullText = ""
        Me.txtKoekiMinashiKifuGaku.DisplayFormat.ZeroText = "-"
        Me.txtKoekiMinashiKifuGaku.DropDown.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtKoekiMinashiKifuGaku.DropDown.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtKoekiMinashiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiMinashiKifuGaku.Format.NullText = ""
        Me.txtKoekiMinashiKifuGaku.Format.ZeroText = "-"
        Me.txtKoekiMinashiKifuGaku.Location = New System.Drawing.Point(681, 112)
        Me.txtKoekiMinashiKifuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoekiMinashiKifuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoekiMinashiKifuGaku.Name = "txtKoekiMinashiKifuGaku"
        Me.txtKoekiMinashiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), CType(((GrapeCity.Win.Input.KeyActions.AccumlateCalc Or GrapeCity.Win.Input.KeyActions.OverlapCalc) _
                        Or GrapeCity.Win.Input.KeyActions.AreaSelect), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKoekiMinashiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiMinashiKifuGaku.Spin.ButtonPosition = GrapeCity.Win.Input.ButtonPosition.Right
        Me.txtKoekiMinashiKifuGaku.Spin.Enabled = True
        Me.txtKoekiMinashiKifuGaku.Spin.Visibility = GrapeCity.Win.Input.Visibility.Auto
        Me.txtKoekiMinashiKifuGaku.TabIndex = 8
        Me.txtKoekiMinashiKifuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKoekiMinashiKifuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoekiMinashiKifuGaku.Value = Nothing
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.L
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(2, 1687)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(819, 2)
        Me.JalnorexLine62.TabIndex = 65
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(1, 2)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 1686)
    End Sub
#End Region

End Class
