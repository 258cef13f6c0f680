Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance341 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance342 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance343 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance344 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance345 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance346 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblKingaku22Calc20.Location = New System.Drawing.Point(600, 1110)
        Me.lblKingaku22Calc20.Name = "lblKingaku22Calc20"
        Me.lblKingaku22Calc20.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku22Calc20.TabIndex = 1964
        Me.lblKingaku22Calc20.TabStop = False
        Me.lblKingaku22Calc20.Text = "21"
        Me.lblKingaku22Calc20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku23CalcSig
        '
        Appearance341.TextHAlignAsString = "Center"
        Appearance341.TextVAlignAsString = "Middle"
        Me.lblKingaku23CalcSig.Appearance = Appearance341
        Me.lblKingaku23CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku23CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku23CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku23CalcSig.Location = New System.Drawing.Point(626, 1112)
        Me.lblKingaku23CalcSig.Name = "lblKingaku23CalcSig"
        Me.lblKingaku23CalcSig.Size = New System.Drawing.Size(12, 18)
        Me.lblKingaku23CalcSig.TabIndex = 1965
        Me.lblKingaku23CalcSig.Text = "－"
        '
        'lblKingaku22Calc21
        '
        Me.lblKingaku22Calc21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku22Calc21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku22Calc21.IsEllipse = True
        Me.lblKingaku22Calc21.Location = New System.Drawing.Point(644, 1110)
        Me.lblKingaku22Calc21.Name = "lblKingaku22Calc21"
        Me.lblKingaku22Calc21.Size = New System.Drawing.Size(20, 20)
        Me.lblKingaku22Calc21.TabIndex = 1966
        Me.lblKingaku22Calc21.TabStop = False
        Me.lblKingaku22Calc21.Text = "22"
        Me.lblKingaku22Calc21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine113
        '
        Me.JalnorexLine113.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH1
        Me.JalnorexLine113.Location = New System.Drawing.Point(508, 1135)
        Me.JalnorexLine113.Name = "JalnorexLine113"
        Me.JalnorexLine113.Size = New System.Drawing.Size(317, 3)
        Me.JalnorexLine113.TabIndex = 1967
        Me.JalnorexLine113.TabStop = False
        '
        'lblNo22
        '
        Me.lblNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo22.IsEllipse = True
        Me.lblNo22.Location = New System.Drawing.Point(684, 1110)
        Me.lblNo22.Name = "lblNo22"
        Me.lblNo22.Size = New System.Drawing.Size(20, 20)
        Me.lblNo22.TabIndex = 1968
        Me.lblNo22.TabStop = False
        Me.lblNo22.Text = "23"
        Me.lblNo22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo23
        '
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo23.IsEllipse = True
        Me.lblNo23.Location = New System.Drawing.Point(684, 1144)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(20, 20)
        Me.lblNo23.TabIndex = 1969
        Me.lblNo23.TabStop = False
        Me.lblNo23.Text = "24"
        Me.lblNo23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineV
        Me.JalnorexLine115.Location = New System.Drawing.Point(20, 1136)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(1, 163)
        Me.JalnorexLine115.TabIndex = 1972
        Me.JalnorexLine115.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine118.Location = New System.Drawing.Point(20, 1235)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine118.TabIndex = 1976
        Me.JalnorexLine118.TabStop = False
        '
        'JalnorexLine120
        '
        Me.JalnorexLine120.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine120.Location = New System.Drawing.Point(21, 1267)
        Me.JalnorexLine120.Name = "JalnorexLine120"
        Me.JalnorexLine120.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine120.TabIndex = 1980
        Me.JalnorexLine120.TabStop = False
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine121.Location = New System.Drawing.Point(-1, 1299)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(507, 1)
        Me.JalnorexLine121.TabIndex = 1982
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine122.Location = New System.Drawing.Point(1, 1331)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine122.TabIndex = 1984
        Me.JalnorexLine122.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine123.Location = New System.Drawing.Point(20, 1185)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine123.TabIndex = 1986
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine124.Location = New System.Drawing.Point(20, 1381)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine124.TabIndex = 1989
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine150
        '
        Me.JalnorexLine150.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineV
        Me.JalnorexLine150.Location = New System.Drawing.Point(528, 1137)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(1, 133)
        Me.JalnorexLine150.TabIndex = 2056
        Me.JalnorexLine150.TabStop = False
        '
        'lblCaseTokyo1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblCaseTokyo1.Appearance = Appearance2
        Me.lblCaseTokyo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblCaseTokyo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblCaseTokyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCaseTokyo1.Location = New System.Drawing.Point(509, 1161)
        Me.lblCaseTokyo1.Name = "lblCaseTokyo1"
        Me.lblCaseTokyo1.Size = New System.Drawing.Size(11, 82)
        Me.lblCaseTokyo1.TabIndex = 2057
        Me.lblCaseTokyo1.Text = "東京都に申告する"
        '
        'lblTokyoSpecialKazeiGaku
        '
        Appearance342.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiGaku.Appearance = Appearance342
        Me.lblTokyoSpecialKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiGaku.Location = New System.Drawing.Point(530, 1139)
        Me.lblTokyoSpecialKazeiGaku.Name = "lblTokyoSpecialKazeiGaku"
        Me.lblTokyoSpecialKazeiGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblTokyoSpecialKazeiGaku.TabIndex = 2059
        Me.lblTokyoSpecialKazeiGaku.Text = "特別区分の課税標準額"
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine151.Location = New System.Drawing.Point(528, 1168)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine151.TabIndex = 2060
        Me.JalnorexLine151.TabStop = False
        '
        'lblTokyoSpecialKazeiZei1
        '
        Appearance343.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiZei1.Appearance = Appearance343
        Me.lblTokyoSpecialKazeiZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei1.Location = New System.Drawing.Point(530, 1171)
        Me.lblTokyoSpecialKazeiZei1.Name = "lblTokyoSpecialKazeiZei1"
        Me.lblTokyoSpecialKazeiZei1.Size = New System.Drawing.Size(86, 11)
        Me.lblTokyoSpecialKazeiZei1.TabIndex = 2061
        Me.lblTokyoSpecialKazeiZei1.Text = "同上に対する税額"
        '
        'JalnorexLine152
        '
        Me.JalnorexLine152.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine152.Location = New System.Drawing.Point(528, 1201)
        Me.JalnorexLine152.Name = "JalnorexLine152"
        Me.JalnorexLine152.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine152.TabIndex = 2062
        Me.JalnorexLine152.TabStop = False
        '
        'lblTokyoshichosonKazeiGaku
        '
        Appearance344.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonKazeiGaku.Appearance = Appearance344
        Me.lblTokyoshichosonKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonKazeiGaku.Location = New System.Drawing.Point(530, 1205)
        Me.lblTokyoshichosonKazeiGaku.Name = "lblTokyoshichosonKazeiGaku"
        Me.lblTokyoshichosonKazeiGaku.Size = New System.Drawing.Size(148, 26)
        Me.lblTokyoshichosonKazeiGaku.TabIndex = 2063
        Me.lblTokyoshichosonKazeiGaku.Text = "市町村分の課税標準額"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LineH2
        Me.JalnorexLine153.Location = New System.Drawing.Point(528, 1234)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(297, 1)
        Me.JalnorexLine153.TabIndex = 2064
        Me.JalnorexLine153.TabStop = False
        '
        'lblTokyoSpecialKazeiZei3
        '
        Appearance345.TextHAlignAsString = "Right"
        Appearance345.TextVAlignAsString = "Middle"
        Me.lblTokyoSpecialKazeiZei3.Appearance = Appearance345
        Me.lblTokyoSpecialKazeiZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoSpecialKazeiZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoSpecialKazeiZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei3.Location = New System.Drawing.Point(532, 1186)
        Me.lblTokyoSpecialKazeiZei3.Name = "lblTokyoSpecialKazeiZei3"
        Me.lblTokyoSpecialKazeiZei3.Size = New System.Drawing.Size(148, 14)
        Me.lblTokyoSpecialKazeiZei3.TabIndex = 2069
        Me.lblTokyoSpecialKazeiZei3.Text = "×       /100"
        '
        'txtTokyoSpecialKazeiRitsu
        '
        Me.txtTokyoSpecialKazeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokyoSpecialKazeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokyoSpecialKazeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoSpecialKazeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoSpecialKazeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoSpecialKazeiRitsu.Location = New System.Drawing.Point(611, 1180)
        Me.txtTokyoSpecialKazeiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtTokyoSpecialKazeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoSpecialKazeiRitsu.Name = "txtTokyoSpecialKazeiRitsu"
        Me.txtTokyoSpecialKazeiRitsu.ReadOnly = True
        Me.txtTokyoSpecialKazeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTokyoSpecialKazeiRitsu.Size = New System.Drawing.Size(40, 20)
        Me.txtTokyoSpecialKazeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoSpecialKazeiRitsu.TabIndex = 34
        Me.txtTokyoSpecialKazeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokyoSpecialKazeiRitsu.Value = Nothing
        '
        'lblTokyoSpecialKazeiZei2
        '
        Me.lblTokyoSpecialKazeiZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoSpecialKazeiZei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokyoSpecialKazeiZei2.IsEllipse = True
        Me.lblTokyoSpecialKazeiZei2.Location = New System.Drawing.Point(584, 1185)
        Me.lblTokyoSpecialKazeiZei2.Name = "lblTokyoSpecialKazeiZei2"
        Me.lblTokyoSpecialKazeiZei2.Size = New System.Drawing.Size(12, 12)
        Me.lblTokyoSpecialKazeiZei2.TabIndex = 2071
        Me.lblTokyoSpecialKazeiZei2.TabStop = False
        Me.lblTokyoSpecialKazeiZei2.Text = "24"
        Me.lblTokyoSpecialKazeiZei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTokyoshichosonl1
        '
        Appearance346.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonl1.Appearance = Appearance346
        Me.lblTokyoshichosonl1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonl1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl1.Location = New System.Drawing.Point(530, 1237)
        Me.lblTokyoshichosonl1.Name = "lblTokyoshichosonl1"
        Me.lblTokyoshichosonl1.Size = New System.Drawing.Size(148, 11)
        Me.lblTokyoshichosonl1.TabIndex = 2072
        Me.lblTokyoshichosonl1.Text = "同上に対する税額"
        '
        'lblTokyoshichosonl3
        '
        Appearance4.TextHAlignAsString = "Right"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTokyoshichosonl3.Appearance = Appearance4
        Me.lblTokyoshichosonl3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokyoshichosonl3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokyoshichosonl3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl3.Location = New System.Drawing.Point(532, 1252)
        Me.lblTokyoshichosonl3.Name = "lblTokyoshichosonl3"
        Me.lblTokyoshichosonl3.Size = New System.Drawing.Size(148, 14)
        Me.lblTokyoshichosonl3.TabIndex = 2074
        Me.lblTokyoshichosonl3.Text = "×       /100"
        '
        'txtTokyoshichosonlKazeiRitsu
        '
        Me.txtTokyoshichosonlKazeiRitsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokyoshichosonlKazeiRitsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonlKazeiRitsu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokyoshichosonlKazeiRitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoshichosonlKazeiRitsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiRitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokyoshichosonlKazeiRitsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "", "", "", "")
        Me.txtTokyoshichosonlKazeiRitsu.Location = New System.Drawing.Point(611, 1246)
        Me.txtTokyoshichosonlKazeiRitsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtTokyoshichosonlKazeiRitsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokyoshichosonlKazeiRitsu.Name = "txtTokyoshichosonlKazeiRitsu"
        Me.txtTokyoshichosonlKazeiRitsu.ReadOnly = True
        Me.txtTokyoshichosonlKazeiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTokyoshichosonlKazeiRitsu.Size = New System.Drawing.Size(40, 20)
        Me.txtTokyoshichosonlKazeiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokyoshichosonlKazeiRitsu.TabIndex = 35
        Me.txtTokyoshichosonlKazeiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokyoshichosonlKazeiRitsu.Value = Nothing
        '
        'lblTokyoshichosonl2
        '
        Me.lblTokyoshichosonl2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyoshichosonl2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTokyoshichosonl2.IsEllipse = True
        Me.lblTokyoshichosonl2.Location = New System.Drawing.Point(584, 1251)
        Me.lblTokyoshichosonl2.Name = "lblTokyoshichosonl2"
        Me.lblTokyoshichosonl2.Size = New System.Drawing.Size(12, 12)
        Me.lblTokyoshichosonl2.TabIndex = 2076
        Me.lblTokyoshichosonl2.TabStop = False
        Me.lblTokyoshichosonl2.Text = "26"
        Me.lblTokyoshichosonl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo24
        '
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo24.IsEllipse = True
        Me.lblNo24.Location = New System.Drawing.Point(684, 1175)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(20, 20)
        Me.lblNo24.TabIndex = 2077
        Me.lblNo24.TabStop = False
        Me.lblNo24.Text = "25"
        Me.lblNo24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo25
        '
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo25.IsEllipse = True
        Me.lblNo25.Location = New System.Drawing.Point(684, 1207)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(20, 20)
        Me.lblNo25.TabIndex = 2078
        Me.lblNo25.TabStop = False
        Me.lblNo25.Text = "26"
        Me.lblNo25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1Shotokuwari800UnderKazeiGaku
        '
        Me.txtD1Shotokuwari800UnderKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1Shotokuwari800UnderKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800UnderKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderKazeiGaku.Location = New System.Drawing.Point(187, 471)
        Me.txtD1Shotokuwari800UnderKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800UnderKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800UnderKazeiGaku.Name = "txtD1Shotokuwari800UnderKazeiGaku"
        Me.txtD1Shotokuwari800UnderKazeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800UnderKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtD1Shotokuwari800UnderKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800UnderKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderKazeiGaku.TabIndex = 65
        Me.txtD1Shotokuwari800UnderKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari800UnderKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800UnderKazeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800OverKazeiGaku
        '
        Me.txtD1Shotokuwari800OverKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800OverKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1Shotokuwari800OverKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800OverKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800OverKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800OverKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800OverKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800OverKazeiGaku.Location = New System.Drawing.Point(187, 503)
        Me.txtD1Shotokuwari800OverKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari800OverKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari800OverKazeiGaku.Name = "txtD1Shotokuwari800OverKazeiGaku"
        Me.txtD1Shotokuwari800OverKazeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari800OverKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtD1Shotokuwari800OverKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari800OverKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800OverKazeiGaku.TabIndex = 68
        Me.txtD1Shotokuwari800OverKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari800OverKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari800OverKazeiGaku.Value = Nothing
        '
        'txtD1ShotokuwariKazeiTotalGaku
        '
        Me.txtD1ShotokuwariKazeiTotalGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKazeiTotalGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKazeiTotalGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1ShotokuwariKazeiTotalGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKazeiTotalGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKazeiTotalGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKazeiTotalGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazeiTotalGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazeiTotalGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKazeiTotalGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazeiTotalGaku.Location = New System.Drawing.Point(187, 535)
        Me.txtD1ShotokuwariKazeiTotalGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKazeiTotalGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKazeiTotalGaku.Name = "txtD1ShotokuwariKazeiTotalGaku"
        Me.txtD1ShotokuwariKazeiTotalGaku.ReadOnly = True
        Me.txtD1ShotokuwariKazeiTotalGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtD1ShotokuwariKazeiTotalGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKazeiTotalGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazeiTotalGaku.TabIndex = 71
        Me.txtD1ShotokuwariKazeiTotalGaku.TabStop = False
        Me.txtD1ShotokuwariKazeiTotalGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariKazeiTotalGaku.Value = Nothing
        '
        'txtD1ShotokuwariKeigenKazeiGaku
        '
        Me.txtD1ShotokuwariKeigenKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKeigenKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1ShotokuwariKeigenKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariKeigenKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKeigenKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKeigenKazeiGaku.Location = New System.Drawing.Point(187, 567)
        Me.txtD1ShotokuwariKeigenKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKeigenKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKeigenKazeiGaku.Name = "txtD1ShotokuwariKeigenKazeiGaku"
        Me.txtD1ShotokuwariKeigenKazeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariKeigenKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Sum, GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions.Multiplicate, GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtD1ShotokuwariKeigenKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKeigenKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKeigenKazeiGaku.TabIndex = 73
        Me.txtD1ShotokuwariKeigenKazeiGaku.TabStop = False
        Me.txtD1ShotokuwariKeigenKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariKeigenKazeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari800UnderZeiGaku
        '
        Me.txtD1Shotokuwari800UnderZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari800UnderZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1Shotokuwari800UnderZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari800UnderZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari800UnderZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari800UnderZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari800UnderZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari800UnderZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari800UnderZeiGaku.Location = New System.Drawing.Point(392, 471)
        Me.txtD1Shotokuwari800UnderZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
