Partial Public Class frmHtsB06x23
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHojinZenkiKurikoshiKojoLimitgaku
        '
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Location = New System.Drawing.Point(702, 472)
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Name = "txtHojinZenkiKurikoshiKojoLimitgaku"
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.ReadOnly = True
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.TabIndex = 13
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.TabStop = False
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinZenkiKurikoshiKojoLimitgaku.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.H_TB
        Me.JalnorexLine37.Location = New System.Drawing.Point(451, 438)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(373, 1)
        Me.JalnorexLine37.TabIndex = 139
        Me.JalnorexLine37.TabStop = False
        '
        'lblHojinZenkiSashihikiKijunzangaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHojinZenkiSashihikiKijunzangaku1.Appearance = Appearance1
        Me.lblHojinZenkiSashihikiKijunzangaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenkiSashihikiKijunzangaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenkiSashihikiKijunzangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenkiSashihikiKijunzangaku1.JustifyFull = True
        Me.lblHojinZenkiSashihikiKijunzangaku1.Location = New System.Drawing.Point(459, 387)
        Me.lblHojinZenkiSashihikiKijunzangaku1.Name = "lblHojinZenkiSashihikiKijunzangaku1"
        Me.lblHojinZenkiSashihikiKijunzangaku1.Size = New System.Drawing.Size(204, 18)
        Me.lblHojinZenkiSashihikiKijunzangaku1.TabIndex = 136
        Me.lblHojinZenkiSashihikiKijunzangaku1.Text = "差引当期税額基準額残額"
        '
        'lblHojinZenKurikoshi
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblHojinZenKurikoshi.Appearance = Appearance2
        Me.lblHojinZenKurikoshi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenKurikoshi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenKurikoshi.Location = New System.Drawing.Point(431, 359)
        Me.lblHojinZenKurikoshi.Name = "lblHojinZenKurikoshi"
        Me.lblHojinZenKurikoshi.Size = New System.Drawing.Size(16, 423)
        Me.lblHojinZenKurikoshi.TabIndex = 73
        Me.lblHojinZenKurikoshi.Text = "前" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "越" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "分"
        '
        'txtHojinTokiSpecialKojogaku
        '
        Me.txtHojinTokiSpecialKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiSpecialKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiSpecialKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTokiSpecialKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiSpecialKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiSpecialKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokiSpecialKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiSpecialKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiSpecialKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiSpecialKojogaku.Location = New System.Drawing.Point(303, 856)
        Me.txtHojinTokiSpecialKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiSpecialKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiSpecialKojogaku.Name = "txtHojinTokiSpecialKojogaku"
        Me.txtHojinTokiSpecialKojogaku.ReadOnly = True
        Me.txtHojinTokiSpecialKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtHojinTokiSpecialKojogaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiSpecialKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiSpecialKojogaku.TabIndex = 11
        Me.txtHojinTokiSpecialKojogaku.TabStop = False
        Me.txtHojinTokiSpecialKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiSpecialKojogaku.Value = Nothing
        '
        'lblHojinTokiSpecialKojogaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblHojinTokiSpecialKojogaku2.Appearance = Appearance3
        Me.lblHojinTokiSpecialKojogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiSpecialKojogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiSpecialKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiSpecialKojogaku2.Location = New System.Drawing.Point(47, 867)
        Me.lblHojinTokiSpecialKojogaku2.Name = "lblHojinTokiSpecialKojogaku2"
        Me.lblHojinTokiSpecialKojogaku2.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiSpecialKojogaku2.TabIndex = 102
        Me.lblHojinTokiSpecialKojogaku2.Text = "(18)－(19)"
        '
        'lblHojinTokiSpecialKojogaku1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblHojinTokiSpecialKojogaku1.Appearance = Appearance4
        Me.lblHojinTokiSpecialKojogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiSpecialKojogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiSpecialKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiSpecialKojogaku1.JustifyFull = True
        Me.lblHojinTokiSpecialKojogaku1.Location = New System.Drawing.Point(47, 848)
        Me.lblHojinTokiSpecialKojogaku1.Name = "lblHojinTokiSpecialKojogaku1"
        Me.lblHojinTokiSpecialKojogaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiSpecialKojogaku1.TabIndex = 101
        Me.lblHojinTokiSpecialKojogaku1.Text = "当期税額控除額"
        '
        'lblHojinTokiKijungakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKijungakuNo.Appearance = Appearance5
        Me.lblHojinTokiKijungakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKijungakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKijungakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungakuNo.Location = New System.Drawing.Point(273, 700)
        Me.lblHojinTokiKijungakuNo.Name = "lblHojinTokiKijungakuNo"
        Me.lblHojinTokiKijungakuNo.Size = New System.Drawing.Size(20, 32)
        Me.lblHojinTokiKijungakuNo.TabIndex = 99
        Me.lblHojinTokiKijungakuNo.Text = "17"
        '
        'txtHojinTokiKijungaku
        '
        Me.txtHojinTokiKijungaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiKijungaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiKijungaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTokiKijungaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiKijungaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiKijungaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokiKijungaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiKijungaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKijungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiKijungaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiKijungaku.Location = New System.Drawing.Point(303, 706)
        Me.txtHojinTokiKijungaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiKijungaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiKijungaku.Name = "txtHojinTokiKijungaku"
        Me.txtHojinTokiKijungaku.ReadOnly = True
        Me.txtHojinTokiKijungaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtHojinTokiKijungaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiKijungaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiKijungaku.TabIndex = 8
        Me.txtHojinTokiKijungaku.TabStop = False
        Me.txtHojinTokiKijungaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiKijungaku.Value = Nothing
        '
        'lblHojinTokiKijungaku1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKijungaku1.Appearance = Appearance6
        Me.lblHojinTokiKijungaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKijungaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKijungaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKijungaku1.JustifyFull = True
        Me.lblHojinTokiKijungaku1.Location = New System.Drawing.Point(47, 707)
        Me.lblHojinTokiKijungaku1.Name = "lblHojinTokiKijungaku1"
        Me.lblHojinTokiKijungaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiKijungaku1.TabIndex = 94
        Me.lblHojinTokiKijungaku1.Text = "当期税額基準額"
        '
        'lblHojinTokiShotokuHojinzeigakuNo
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShotokuHojinzeigakuNo.Appearance = Appearance7
        Me.lblHojinTokiShotokuHojinzeigakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShotokuHojinzeigakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShotokuHojinzeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShotokuHojinzeigakuNo.Location = New System.Drawing.Point(273, 629)
        Me.lblHojinTokiShotokuHojinzeigakuNo.Name = "lblHojinTokiShotokuHojinzeigakuNo"
        Me.lblHojinTokiShotokuHojinzeigakuNo.Size = New System.Drawing.Size(20, 68)
        Me.lblHojinTokiShotokuHojinzeigakuNo.TabIndex = 92
        Me.lblHojinTokiShotokuHojinzeigakuNo.Text = "16"
        '
        'lblHojinTokiShotokuHojinzeigaku2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShotokuHojinzeigaku2.Appearance = Appearance8
        Me.lblHojinTokiShotokuHojinzeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShotokuHojinzeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShotokuHojinzeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShotokuHojinzeigaku2.Location = New System.Drawing.Point(44, 656)
        Me.lblHojinTokiShotokuHojinzeigaku2.Name = "lblHojinTokiShotokuHojinzeigaku2"
        Me.lblHojinTokiShotokuHojinzeigaku2.Size = New System.Drawing.Size(212, 35)
        Me.lblHojinTokiShotokuHojinzeigaku2.TabIndex = 91
        Me.lblHojinTokiShotokuHojinzeigaku2.Text = "(別表一「2」又は別表一の二「2」若しくは「13」)"
        '
        'lblHojinTokiShotokuHojinzeigaku1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShotokuHojinzeigaku1.Appearance = Appearance9
        Me.lblHojinTokiShotokuHojinzeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShotokuHojinzeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShotokuHojinzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShotokuHojinzeigaku1.JustifyFull = True
        Me.lblHojinTokiShotokuHojinzeigaku1.Location = New System.Drawing.Point(47, 636)
        Me.lblHojinTokiShotokuHojinzeigaku1.Name = "lblHojinTokiShotokuHojinzeigaku1"
        Me.lblHojinTokiShotokuHojinzeigaku1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiShotokuHojinzeigaku1.TabIndex = 90
        Me.lblHojinTokiShotokuHojinzeigaku1.Text = "調整前法人税額"
        '
        'lblHojinTokiKojoLimitNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKojoLimitNo.Appearance = Appearance10
        Me.lblHojinTokiKojoLimitNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKojoLimitNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKojoLimitNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimitNo.Location = New System.Drawing.Point(273, 556)
        Me.lblHojinTokiKojoLimitNo.Name = "lblHojinTokiKojoLimitNo"
        Me.lblHojinTokiKojoLimitNo.Size = New System.Drawing.Size(20, 70)
        Me.lblHojinTokiKojoLimitNo.TabIndex = 88
        Me.lblHojinTokiKojoLimitNo.Text = "15"
        '
        'lblHojinTokiKojoLimit2
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKojoLimit2.Appearance = Appearance11
        Me.lblHojinTokiKojoLimit2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKojoLimit2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKojoLimit2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit2.Location = New System.Drawing.Point(88, 597)
        Me.lblHojinTokiKojoLimit2.Name = "lblHojinTokiKojoLimit2"
        Me.lblHojinTokiKojoLimit2.Size = New System.Drawing.Size(98, 24)
        Me.lblHojinTokiKojoLimit2.TabIndex = 84
        Me.lblHojinTokiKojoLimit2.Text = "＋((13)－(14))×"
        '
        'lblHojinTokiKojoLimit1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblHojinTokiKojoLimit1.Appearance = Appearance12
        Me.lblHojinTokiKojoLimit1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiKojoLimit1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiKojoLimit1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiKojoLimit1.JustifyFull = True
        Me.lblHojinTokiKojoLimit1.Location = New System.Drawing.Point(47, 563)
        Me.lblHojinTokiKojoLimit1.Name = "lblHojinTokiKojoLimit1"
        Me.lblHojinTokiKojoLimit1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiKojoLimit1.TabIndex = 83
        Me.lblHojinTokiKojoLimit1.Text = "税額控除限度額"
        '
        'lblHojinShutokuHiyo
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblHojinShutokuHiyo.Appearance = Appearance13
        Me.lblHojinShutokuHiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinShutokuHiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinShutokuHiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinShutokuHiyo.Location = New System.Drawing.Point(8, 359)
        Me.lblHojinShutokuHiyo.Name = "lblHojinShutokuHiyo"
        Me.lblHojinShutokuHiyo.Size = New System.Drawing.Size(16, 429)
        Me.lblHojinShutokuHiyo.TabIndex = 71
        Me.lblHojinShutokuHiyo.Text = "当" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'lblYokuKuriZeiKojoGendoChikaCalc
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Appearance = Appearance14
        Me.lblYokuKuriZeiKojoGendoChikaCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuKuriZeiKojoGendoChikaCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuKuriZeiKojoGendoChikaCalc.JustifyFull = True
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Location = New System.Drawing.Point(80, 896)
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Name = "lblYokuKuriZeiKojoGendoChikaCalc"
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Size = New System.Drawing.Size(668, 24)
        Me.lblYokuKuriZeiKojoGendoChikaCalc.TabIndex = 152
        Me.lblYokuKuriZeiKojoGendoChikaCalc.Text = "翌期繰越税額控除限度超過額の計算"
        '
        'txtHojinTokiShutokugakuTotal
        '
        Me.txtHojinTokiShutokugakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiShutokugakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTokiShutokugakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinTokiShutokugakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinTokiShutokugakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinTokiShutokugakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinTokiShutokugakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiShutokugakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiShutokugakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinTokiShutokugakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinTokiShutokugakuTotal.Location = New System.Drawing.Point(303, 375)
        Me.txtHojinTokiShutokugakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTokiShutokugakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTokiShutokugakuTotal.Name = "txtHojinTokiShutokugakuTotal"
        Me.txtHojinTokiShutokugakuTotal.ReadOnly = True
        Me.txtHojinTokiShutokugakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), CType((((GrapeCity.Win.Input.KeyActions.Plus Or GrapeCity.Win.Input.KeyActions.ToggleSign) _
                Or GrapeCity.Win.Input.KeyActions.SelectAll) _
                Or GrapeCity.Win.Input.KeyActions.IncrementSmall), GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveToNextField, GrapeCity.Win.Input.KeyActions.MoveToPreviousField})
        Me.txtHojinTokiShutokugakuTotal.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinTokiShutokugakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTokiShutokugakuTotal.TabIndex = 1
        Me.txtHojinTokiShutokugakuTotal.TabStop = False
        Me.txtHojinTokiShutokugakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtHojinTokiShutokugakuTotal.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.H_TB
        Me.JalnorexLine24.Location = New System.Drawing.Point(28, 409)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine24.TabIndex = 82
        Me.JalnorexLine24.TabStop = False
        '
        'lblHojinTokiShutokugakuTotal2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShutokugakuTotal2.Appearance = Appearance15
        Me.lblHojinTokiShutokugakuTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShutokugakuTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShutokugakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShutokugakuTotal2.Location = New System.Drawing.Point(47, 387)
        Me.lblHojinTokiShutokugakuTotal2.Name = "lblHojinTokiShutokugakuTotal2"
        Me.lblHojinTokiShutokugakuTotal2.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiShutokugakuTotal2.TabIndex = 80
        Me.lblHojinTokiShutokugakuTotal2.Text = "((10)の合計)"
        '
        'lblHojinTokiShutokugakuTotal1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShutokugakuTotal1.Appearance = Appearance16
        Me.lblHojinTokiShutokugakuTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShutokugakuTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShutokugakuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShutokugakuTotal1.JustifyFull = True
        Me.lblHojinTokiShutokugakuTotal1.Location = New System.Drawing.Point(47, 363)
        Me.lblHojinTokiShutokugakuTotal1.Name = "lblHojinTokiShutokugakuTotal1"
        Me.lblHojinTokiShutokugakuTotal1.Size = New System.Drawing.Size(208, 18)
        Me.lblHojinTokiShutokugakuTotal1.TabIndex = 79
        Me.lblHojinTokiShutokugakuTotal1.Text = "取得価額の合計額"
        '
        'lblHojinTokiShutokugakuTotalNo
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHojinTokiShutokugakuTotalNo.Appearance = Appearance17
        Me.lblHojinTokiShutokugakuTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokiShutokugakuTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokiShutokugakuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokiShutokugakuTotalNo.Location = New System.Drawing.Point(273, 359)
        Me.lblHojinTokiShutokugakuTotalNo.Name = "lblHojinTokiShutokugakuTotalNo"
        Me.lblHojinTokiShutokugakuTotalNo.Size = New System.Drawing.Size(20, 50)
        Me.lblHojinTokiShutokugakuTotalNo.TabIndex = 81
        Me.lblHojinTokiShutokugakuTotalNo.Text = "11"
        '
        'lblHojinTokuKojo
        '
        Appearance18.FontData.StrikeoutAsString = "False"
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblHojinTokuKojo.Appearance = Appearance18
        Me.lblHojinTokuKojo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinTokuKojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinTokuKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTokuKojo.JustifyFull = True
        Me.lblHojinTokuKojo.Location = New System.Drawing.Point(80, 333)
        Me.lblHojinTokuKojo.Name = "lblHojinTokuKojo"
        Me.lblHojinTokuKojo.Size = New System.Drawing.Size(668, 20)
        Me.lblHojinTokuKojo.TabIndex = 70
        Me.lblHojinTokuKojo.Text = "法人税額の特別控除額の計算"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Framework.UI.JalnorexLine.LineTypes.H_TB
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 329)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine22.TabIndex = 78
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.V_LR
        Me.JalnorexLine6.Location = New System.Drawing.Point(412, 920)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 360)
        Me.JalnorexLine6.TabIndex = 164
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Framework.UI.JalnorexLine.LineTypes.V_LR
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 1365)
        Me.JalnorexLine92.TabIndex = 0
    End Sub

End Class
