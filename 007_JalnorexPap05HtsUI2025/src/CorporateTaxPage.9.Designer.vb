Option Strict Off
Option Explicit On
Partial Public Class frmHtsB05x02
	Inherits frmHtsTreePageBase

        'メモ: このプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        <System.Diagnostics.DebuggerStepThrough()> _
        Private Sub InitializeComponentPart3()
            Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
            Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
            '
            'txtHojinTyukan2
            '
            Me.txtHojinTyukan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
            Me.txtHojinTyukan2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinTyukan2.Location = New System.Drawing.Point(269, 142)
            Me.txtHojinTyukan2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinTyukan2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinTyukan2.Name = "txtHojinTyukan2"
            Me.txtHojinTyukan2.ReadOnly = True
            Me.txtHojinTyukan2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtHojinTyukan2.Size = New System.Drawing.Size(108, 21)
            Me.txtHojinTyukan2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinTyukan2.TabIndex = 22
            Me.txtHojinTyukan2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtHojinTyukan2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtHojinTyukan2.Value = Nothing
            '
            'lblEn6
            '
            Appearance7.TextHAlignAsString = "Center"
            Appearance7.TextVAlignAsString = "Middle"
            Me.lblEn6.Appearance = Appearance7
            Me.lblEn6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblEn6.Location = New System.Drawing.Point(360, 126)
            Me.lblEn6.Name = "lblEn6"
            Me.lblEn6.Size = New System.Drawing.Size(18, 15)
            Me.lblEn6.TabIndex = 249
            Me.lblEn6.Text = "円"
            '
            'JalnorexLine15
            '
            Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine15.Location = New System.Drawing.Point(41, 124)
            Me.JalnorexLine15.Name = "JalnorexLine15"
            Me.JalnorexLine15.Size = New System.Drawing.Size(1, 86)
            Me.JalnorexLine15.TabIndex = 882
            Me.JalnorexLine15.TabStop = False
            '
            'JalnorexLine17
            '
            Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine17.Location = New System.Drawing.Point(24, 210)
            Me.JalnorexLine17.Name = "JalnorexLine17"
            Me.JalnorexLine17.Size = New System.Drawing.Size(799, 1)
            Me.JalnorexLine17.TabIndex = 884
            Me.JalnorexLine17.TabStop = False
            '
            'JalnorexLine76
            '
            Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.FromLeftUpToRightDown
            Me.JalnorexLine76.Location = New System.Drawing.Point(1, 241)
            Me.JalnorexLine76.Name = "JalnorexLine76"
            Me.JalnorexLine76.Size = New System.Drawing.Size(822, 4)
            Me.JalnorexLine76.TabIndex = 309
            Me.JalnorexLine76.TabStop = False
            '
            'txtHojinKakuteiKimatsuMinouZeiKampu
            '
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Location = New System.Drawing.Point(713, 166)
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Name = "txtHojinKakuteiKimatsuMinouZeiKampu"
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.ReadOnly = True
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Size = New System.Drawing.Size(108, 21)
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.TabIndex = 28
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtHojinKakuteiKimatsuMinouZeiKampu.Value = Nothing
            '
            'txtHojinKakutei6
            '
            Me.txtHojinKakutei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
            Me.txtHojinKakutei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtHojinKakutei6.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtHojinKakutei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtHojinKakutei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakutei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakutei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
            Me.txtHojinKakutei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakutei6.Location = New System.Drawing.Point(713, 188)
            Me.txtHojinKakutei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinKakutei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinKakutei6.Name = "txtHojinKakutei6"
            Me.txtHojinKakutei6.ReadOnly = True
            Me.txtHojinKakutei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtHojinKakutei6.Size = New System.Drawing.Size(108, 21)
            Me.txtHojinKakutei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakutei6.TabIndex = 29
            Me.txtHojinKakutei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtHojinKakutei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtHojinKakutei6.Value = Nothing
            '
            'txtJigyozei
            '
            Me.txtJigyozei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
            Me.txtJigyozei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtJigyozei.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtJigyozei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtJigyozei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtJigyozei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtJigyozei.Location = New System.Drawing.Point(258, 1412)
            Me.txtJigyozei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtJigyozei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtJigyozei.Name = "txtJigyozei"
            Me.txtJigyozei.ReadOnly = True
            Me.txtJigyozei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtJigyozei.Size = New System.Drawing.Size(137, 21)
            Me.txtJigyozei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtJigyozei.TabIndex = 163
            Me.txtJigyozei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtJigyozei.Value = Nothing
            '
            'txtHojinzeigakutou
            '
            Me.txtHojinzeigakutou.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
            Me.txtHojinzeigakutou.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtHojinzeigakutou.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtHojinzeigakutou.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinzeigakutou.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinzeigakutou.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinzeigakutou.Location = New System.Drawing.Point(258, 1373)
            Me.txtHojinzeigakutou.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinzeigakutou.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinzeigakutou.Name = "txtHojinzeigakutou"
            Me.txtHojinzeigakutou.ReadOnly = True
            Me.txtHojinzeigakutou.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtHojinzeigakutou.Size = New System.Drawing.Size(137, 21)
            Me.txtHojinzeigakutou.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinzeigakutou.TabIndex = 162
            Me.txtHojinzeigakutou.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtHojinzeigakutou.Value = Nothing
            '
            'txtHojinKakutei2
            '
            Me.txtHojinKakutei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
            Me.txtHojinKakutei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtHojinKakutei2.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtHojinKakutei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtHojinKakutei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakutei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakutei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
            Me.txtHojinKakutei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinKakutei2.Location = New System.Drawing.Point(269, 188)
            Me.txtHojinKakutei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinKakutei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinKakutei2.Name = "txtHojinKakutei2"
            Me.txtHojinKakutei2.ReadOnly = True
            Me.txtHojinKakutei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtHojinKakutei2.Size = New System.Drawing.Size(108, 21)
            Me.txtHojinKakutei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinKakutei2.TabIndex = 27
            Me.txtHojinKakutei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtHojinKakutei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtHojinKakutei2.Value = Nothing
            '
            'JalnorexLine64
            '
            Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine64.Location = New System.Drawing.Point(429, 1357)
            Me.JalnorexLine64.Name = "JalnorexLine64"
            Me.JalnorexLine64.Size = New System.Drawing.Size(16, 1)
            Me.JalnorexLine64.TabIndex = 933
            Me.JalnorexLine64.TabStop = False
            '
            'JalnorexLine62
            '
            Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine62.Location = New System.Drawing.Point(429, 1201)
            Me.JalnorexLine62.Name = "JalnorexLine62"
            Me.JalnorexLine62.Size = New System.Drawing.Size(1, 196)
            Me.JalnorexLine62.TabIndex = 922
            Me.JalnorexLine62.TabStop = False
            '
            'lblTorikuzushigaku2
            '
            Appearance6.TextHAlignAsString = "Center"
            Appearance6.TextVAlignAsString = "Middle"
            Me.lblTorikuzushigaku2.Appearance = Appearance6
            Me.lblTorikuzushigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.lblTorikuzushigaku2.Location = New System.Drawing.Point(411, 1202)
            Me.lblTorikuzushigaku2.Name = "lblTorikuzushigaku2"
            Me.lblTorikuzushigaku2.Size = New System.Drawing.Size(19, 192)
            Me.lblTorikuzushigaku2.TabIndex = 818
            Me.lblTorikuzushigaku2.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "取" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "崩" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
            '
            'JalnorexLine51
            '
            Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine51.Location = New System.Drawing.Point(23, 1241)
            Me.JalnorexLine51.Name = "JalnorexLine51"
            Me.JalnorexLine51.Size = New System.Drawing.Size(1, 194)
            Me.JalnorexLine51.TabIndex = 913
            Me.JalnorexLine51.TabStop = False
            '
            'JalnorexLine16
            '
            Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine16.Location = New System.Drawing.Point(448, 1279)
            Me.JalnorexLine16.Name = "JalnorexLine16"
            Me.JalnorexLine16.Size = New System.Drawing.Size(16, 1)
            Me.JalnorexLine16.TabIndex = 932
            Me.JalnorexLine16.TabStop = False
            '
            'JalnorexLine10
            '
            Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine10.Location = New System.Drawing.Point(448, 1240)
            Me.JalnorexLine10.Name = "JalnorexLine10"
            Me.JalnorexLine10.Size = New System.Drawing.Size(16, 1)
            Me.JalnorexLine10.TabIndex = 931
            Me.JalnorexLine10.TabStop = False
            '
            'JalnorexLine8
            '
            Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine8.Location = New System.Drawing.Point(448, 1318)
            Me.JalnorexLine8.Name = "JalnorexLine8"
            Me.JalnorexLine8.Size = New System.Drawing.Size(16, 1)
            Me.JalnorexLine8.TabIndex = 930
            Me.JalnorexLine8.TabStop = False
            '
            'JalnorexLine2
            '
            Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine2.Location = New System.Drawing.Point(267, 1)
            Me.JalnorexLine2.Name = "JalnorexLine2"
            Me.JalnorexLine2.Size = New System.Drawing.Size(1, 1171)
            Me.JalnorexLine2.TabIndex = 873
            Me.JalnorexLine2.TabStop = False
            '
            'JalnorexLine24
            '
            Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopRight
            Me.JalnorexLine24.Location = New System.Drawing.Point(266, 1)
            Me.JalnorexLine24.Name = "JalnorexLine24"
            Me.JalnorexLine24.Size = New System.Drawing.Size(112, 62)
            Me.JalnorexLine24.TabIndex = 192
            Me.JalnorexLine24.TabStop = False
            '
            'JalnorexLine63
            '
            Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine63.Location = New System.Drawing.Point(448, 1201)
            Me.JalnorexLine63.Name = "JalnorexLine63"
            Me.JalnorexLine63.Size = New System.Drawing.Size(1, 156)
            Me.JalnorexLine63.TabIndex = 923
            Me.JalnorexLine63.TabStop = False
            '
            'JalnorexLine67
            '
            Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine67.LineWidth = 2
            Me.JalnorexLine67.Location = New System.Drawing.Point(1, 0)
            Me.JalnorexLine67.Name = "JalnorexLine67"
            Me.JalnorexLine67.Size = New System.Drawing.Size(2, 1436)
            Me.JalnorexLine67.TabIndex = 927
            Me.JalnorexLine67.TabStop = False
            '
            'JalnorexLine123
            '
            Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.FromLeftUpToRightDown
            Me.JalnorexLine123.Location = New System.Drawing.Point(1, 503)
            Me.JalnorexLine123.Name = "JalnorexLine123"
            Me.JalnorexLine123.Size = New System.Drawing.Size(822, 4)
            Me.JalnorexLine123.TabIndex = 398
            Me.JalnorexLine123.TabStop = False
            '
            'txtShityosonNendo1_2Kin1
            '
            Me.txtShityosonNendo1_2Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtShityosonNendo1_2Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtShityosonNendo1_2Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShityosonNendo1_2Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtShityosonNendo1_2Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo1_2Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShityosonNendo1_2Kin1.Location = New System.Drawing.Point(158, 545)
            Me.txtShityosonNendo1_2Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtShityosonNendo1_2Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtShityosonNendo1_2Kin1.Name = "txtShityosonNendo1_2Kin1"
            Me.txtShityosonNendo1_2Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtShityosonNendo1_2Kin1.Size = New System.Drawing.Size(108, 21)
            Me.txtShityosonNendo1_2Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtShityosonNendo1_2Kin1.TabIndex = 61
            Me.txtShityosonNendo1_2Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtShityosonNendo1_2Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtShityosonNendo1_2Kin1.Value = Nothing
            '
            'txtShityosonNendo1_1Kin1
            '
            Me.txtShityosonNendo1_1Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtShityosonNendo1_1Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
            Me.txtShityosonNendo1_1Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShityosonNendo1_1Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtShityosonNendo1_1Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo1_1Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShityosonNendo1_1Kin1.Location = New System.Drawing.Point(158, 523)
            Me.txtShityosonNendo1_1Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtShityosonNendo1_1Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtShityosonNendo1_1Kin1.Name = "txtShityosonNendo1_1Kin1"
            Me.txtShityosonNendo1_1Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
            Me.txtShityosonNendo1_1Kin1.Size = New System.Drawing.Size(108, 21)
            Me.txtShityosonNendo1_1Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.AutoShow, System.Windows.Forms.FlatStyle.System)
            Me.txtShityosonNendo1_1Kin1.TabIndex = 60
            Me.txtShityosonNendo1_1Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
            Me.txtShityosonNendo1_1Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
            Me.txtShityosonNendo1_1Kin1.Value = Nothing
            '
            'JalnorexLine3
            '
            Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalNoneScrollDownLine
            Me.JalnorexLine3.Location = New System.Drawing.Point(378, 1)
            Me.JalnorexLine3.Name = "JalnorexLine3"
            Me.JalnorexLine3.Size = New System.Drawing.Size(1, 1171)
            Me.JalnorexLine3.TabIndex = 874
            Me.JalnorexLine3.TabStop = False
            '
            'JalnorexLine25
            '
            Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
            Me.JalnorexLine25.Location = New System.Drawing.Point(24, 567)
            Me.JalnorexLine25.Name = "JalnorexLine25"
            Me.JalnorexLine25.Size = New System.Drawing.Size(798, 1)
            Me.JalnorexLine25.TabIndex = 891
            Me.JalnorexLine25.TabStop = False
            '
            'JalnorexLine136
            '
            Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopRight
            Me.JalnorexLine136.Location = New System.Drawing.Point(265, 506)
            Me.JalnorexLine136.Name = "JalnorexLine136"
            Me.JalnorexLine136.Size = New System.Drawing.Size(114, 62)
            Me.JalnorexLine136.TabIndex = 431
            Me.JalnorexLine136.TabStop = False
            '
            'txtJigyozeiNendo2_2
            '
            Me.txtJigyozeiNendo2_2.ButtonWidth = 11
            Me.txtJigyozeiNendo2_2.CmbEraWidth = 22
            Me.txtJigyozeiNendo2_2.CmbNumWidth = 21
            Me.txtJigyozeiNendo2_2.Day = 0
            Me.txtJigyozeiNendo2_2.DefaultValue = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_2.Era = "令和"
            Me.txtJigyozeiNendo2_2.EraNumber = 5
            Me.txtJigyozeiNendo2_2.EraRangeDate = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_2.EraSetting = True
            Me.txtJigyozeiNendo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtJigyozeiNendo2_2.Location = New System.Drawing.Point(25, 839)
            Me.txtJigyozeiNendo2_2.Month = 0
            Me.txtJigyozeiNendo2_2.Name = "txtJigyozeiNendo2_2"
            Me.txtJigyozeiNendo2_2.Size = New System.Drawing.Size(110, 23)
            Me.txtJigyozeiNendo2_2.TabIndex = 94
            Me.txtJigyozeiNendo2_2.Value = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_2.Year = 0
            '
            'txtJigyozeiNendo2_1
            '
            Me.txtJigyozeiNendo2_1.ButtonWidth = 11
            Me.txtJigyozeiNendo2_1.CmbEraWidth = 22
            Me.txtJigyozeiNendo2_1.CmbNumWidth = 21
            Me.txtJigyozeiNendo2_1.Day = 0
            Me.txtJigyozeiNendo2_1.DefaultValue = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_1.Era = "令和"
            Me.txtJigyozeiNendo2_1.EraNumber = 5
            Me.txtJigyozeiNendo2_1.EraRangeDate = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_1.EraSetting = True
            Me.txtJigyozeiNendo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtJigyozeiNendo2_1.Location = New System.Drawing.Point(25, 811)
            Me.txtJigyozeiNendo2_1.Month = 0
            Me.txtJigyozeiNendo2_1.Name = "txtJigyozeiNendo2_1"
            Me.txtJigyozeiNendo2_1.Size = New System.Drawing.Size(110, 23)
            Me.txtJigyozeiNendo2_1.TabIndex = 93
            Me.txtJigyozeiNendo2_1.Value = New Date(CType(0, Long))
            Me.txtJigyozeiNendo2_1.Year = 0
            '
            'txtJigyozeiNendo1_2
            '
            Me.txtJigyozeiNendo1_2.ButtonWidth = 11
            Me.txtJigyozeiNendo1_2.CmbEraWidth = 22
            Me.txtJigyozeiNendo1_2.CmbNumWidth = 21
            Me.txtJigyozeiNendo1_2.Day = 0
            Me.txtJigyozeiNendo1_2.DefaultValue = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_2.Era = "令和"
            Me.txtJigyozeiNendo1_2.EraNumber = 5
            Me.txtJigyozeiNendo1_2.EraRangeDate = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_2.EraSetting = True
            Me.txtJigyozeiNendo1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtJigyozeiNendo1_2.Location = New System.Drawing.Point(25, 777)
            Me.txtJigyozeiNendo1_2.Month = 0
            Me.txtJigyozeiNendo1_2.Name = "txtJigyozeiNendo1_2"
            Me.txtJigyozeiNendo1_2.Size = New System.Drawing.Size(110, 23)
            Me.txtJigyozeiNendo1_2.TabIndex = 87
            Me.txtJigyozeiNendo1_2.Value = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_2.Year = 0
            '
            'txtJigyozeiNendo1_1
            '
            Me.txtJigyozeiNendo1_1.ButtonWidth = 11
            Me.txtJigyozeiNendo1_1.CmbEraWidth = 22
            Me.txtJigyozeiNendo1_1.CmbNumWidth = 21
            Me.txtJigyozeiNendo1_1.Day = 0
            Me.txtJigyozeiNendo1_1.DefaultValue = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_1.Era = "令和"
            Me.txtJigyozeiNendo1_1.EraNumber = 5
            Me.txtJigyozeiNendo1_1.EraRangeDate = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_1.EraSetting = True
            Me.txtJigyozeiNendo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtJigyozeiNendo1_1.Location = New System.Drawing.Point(25, 749)
            Me.txtJigyozeiNendo1_1.Month = 0
            Me.txtJigyozeiNendo1_1.Name = "txtJigyozeiNendo1_1"
            Me.txtJigyozeiNendo1_1.Size = New System.Drawing.Size(110, 23)
            Me.txtJigyozeiNendo1_1.TabIndex = 86
            Me.txtJigyozeiNendo1_1.Value = New Date(CType(0, Long))
            Me.txtJigyozeiNendo1_1.Year = 0
            '
            'txtShityosonNendo2_2
            '
            Me.txtShityosonNendo2_2.ButtonWidth = 11
            Me.txtShityosonNendo2_2.CmbEraWidth = 22
            Me.txtShityosonNendo2_2.CmbNumWidth = 21
            Me.txtShityosonNendo2_2.Day = 0
            Me.txtShityosonNendo2_2.DefaultValue = New Date(CType(0, Long))
            Me.txtShityosonNendo2_2.Era = "令和"
            Me.txtShityosonNendo2_2.EraNumber = 5
            Me.txtShityosonNendo2_2.EraRangeDate = New Date(CType(0, Long))
            Me.txtShityosonNendo2_2.EraSetting = True
            Me.txtShityosonNendo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo2_2.Location = New System.Drawing.Point(25, 600)
            Me.txtShityosonNendo2_2.Month = 0
            Me.txtShityosonNendo2_2.Name = "txtShityosonNendo2_2"
            Me.txtShityosonNendo2_2.Size = New System.Drawing.Size(110, 23)
            Me.txtShityosonNendo2_2.TabIndex = 70
            Me.txtShityosonNendo2_2.Value = New Date(CType(0, Long))
            Me.txtShityosonNendo2_2.Year = 0
            '
            'txtShityosonNendo2_1
            '
            Me.txtShityosonNendo2_1.ButtonWidth = 11
            Me.txtShityosonNendo2_1.CmbEraWidth = 22
            Me.txtShityosonNendo2_1.CmbNumWidth = 21
            Me.txtShityosonNendo2_1.Day = 0
            Me.txtShityosonNendo2_1.DefaultValue = New Date(CType(0, Long))
            Me.txtShityosonNendo2_1.Era = "令和"
            Me.txtShityosonNendo2_1.EraNumber = 5
            Me.txtShityosonNendo2_1.EraRangeDate = New Date(CType(0, Long))
            Me.txtShityosonNendo2_1.EraSetting = True
            Me.txtShityosonNendo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo2_1.Location = New System.Drawing.Point(25, 573)
            Me.txtShityosonNendo2_1.Month = 0
            Me.txtShityosonNendo2_1.Name = "txtShityosonNendo2_1"
            Me.txtShityosonNendo2_1.Size = New System.Drawing.Size(110, 23)
            Me.txtShityosonNendo2_1.TabIndex = 69
            Me.txtShityosonNendo2_1.Value = New Date(CType(0, Long))
            Me.txtShityosonNendo2_1.Year = 0
            '
            'txtShityosonNendo1_2
            '
            Me.txtShityosonNendo1_2.ButtonWidth = 11
            Me.txtShityosonNendo1_2.CmbEraWidth = 22
            Me.txtShityosonNendo1_2.CmbNumWidth = 21
            Me.txtShityosonNendo1_2.Day = 0
            Me.txtShityosonNendo1_2.DefaultValue = New Date(CType(0, Long))
            Me.txtShityosonNendo1_2.Era = "令和"
            Me.txtShityosonNendo1_2.EraNumber = 5
            Me.txtShityosonNendo1_2.EraRangeDate = New Date(CType(0, Long))
            Me.txtShityosonNendo1_2.EraSetting = True
            Me.txtShityosonNendo1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo1_2.Location = New System.Drawing.Point(25, 539)
            Me.txtShityosonNendo1_2.Month = 0
            Me.txtShityosonNendo1_2.Name = "txtShityosonNendo1_2"
            Me.txtShityosonNendo1_2.Size = New System.Drawing.Size(110, 23)
            Me.txtShityosonNendo1_2.TabIndex = 59
            Me.txtShityosonNendo1_2.Value = New Date(CType(0, Long))
            Me.txtShityosonNendo1_2.Year = 0
            '
            'txtShityosonNendo1_1
            '
            Me.txtShityosonNendo1_1.ButtonWidth = 11
            Me.txtShityosonNendo1_1.CmbEraWidth = 22
            Me.txtShityosonNendo1_1.CmbNumWidth = 21
            Me.txtShityosonNendo1_1.Day = 0
            Me.txtShityosonNendo1_1.DefaultValue = New Date(CType(0, Long))
            Me.txtShityosonNendo1_1.Era = "令和"
            Me.txtShityosonNendo1_1.EraNumber = 5
            Me.txtShityosonNendo1_1.EraRangeDate = New Date(CType(0, Long))
            Me.txtShityosonNendo1_1.EraSetting = True
            Me.txtShityosonNendo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtShityosonNendo1_1.Location = New System.Drawing.Point(25, 505)
            Me.txtShityosonNendo1_1.Month = 0
            Me.txtShityosonNendo1_1.Name = "txtShityosonNendo1_1"
            Me.txtShityosonNendo1_1.Size = New System.Drawing.Size(110, 23)
            Me.txtShityosonNendo1_1.TabIndex = 58
            Me.txtShityosonNendo1_1.Value = New Date(CType(0, Long))
            Me.txtShityosonNendo1_1.Year = 0
        End Sub

End Class
