Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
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
        '
        'lblJigyoTekioSetsubiJyohoNo
        '
        Me.lblJigyoTekioSetsubiJyohoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiJyohoNo.Location = New System.Drawing.Point(329, 970)
        Me.lblJigyoTekioSetsubiJyohoNo.Name = "lblJigyoTekioSetsubiJyohoNo"
        Me.lblJigyoTekioSetsubiJyohoNo.Size = New System.Drawing.Size(20, 48)
        Me.lblJigyoTekioSetsubiJyohoNo.TabIndex = 2213
        Me.lblJigyoTekioSetsubiJyohoNo.Text = "⑳"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine41.Location = New System.Drawing.Point(2, 1122)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine41.TabIndex = 2211
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine40.Location = New System.Drawing.Point(327, 1071)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(495, 1)
        Me.JalnorexLine40.TabIndex = 2210
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 1428)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine39.TabIndex = 2209
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine38.Location = New System.Drawing.Point(245, 1377)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(577, 1)
        Me.JalnorexLine38.TabIndex = 2208
        Me.JalnorexLine38.TabStop = False
        '
        'lblJigyoTekioSetsubiToki
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyoTekioSetsubiToki.Appearance = Appearance1
        Me.lblJigyoTekioSetsubiToki.JustifyFull = True
        Me.lblJigyoTekioSetsubiToki.JustifyPaddingLeft = 2
        Me.lblJigyoTekioSetsubiToki.JustifyPaddingRight = 2
        Me.lblJigyoTekioSetsubiToki.Location = New System.Drawing.Point(247, 970)
        Me.lblJigyoTekioSetsubiToki.Name = "lblJigyoTekioSetsubiToki"
        Me.lblJigyoTekioSetsubiToki.Size = New System.Drawing.Size(80, 150)
        Me.lblJigyoTekioSetsubiToki.TabIndex = 2206
        Me.lblJigyoTekioSetsubiToki.Text = "当期分"
        '
        'lblChushoTokuteiKeieiKojoTokiNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoTokiNo.Appearance = Appearance2
        Me.lblChushoTokuteiKeieiKojoTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoTokiNo.Location = New System.Drawing.Point(329, 766)
        Me.lblChushoTokuteiKeieiKojoTokiNo.Name = "lblChushoTokuteiKeieiKojoTokiNo"
        Me.lblChushoTokuteiKeieiKojoTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblChushoTokuteiKeieiKojoTokiNo.TabIndex = 2200
        Me.lblChushoTokuteiKeieiKojoTokiNo.Text = "⑯"
        '
        'lblChushoTokuteiKeieiKojoZenkiKeiNo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Appearance = Appearance3
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Location = New System.Drawing.Point(329, 715)
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Name = "lblChushoTokuteiKeieiKojoZenkiKeiNo"
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.TabIndex = 2199
        Me.lblChushoTokuteiKeieiKojoZenkiKeiNo.Text = "⑮"
        '
        'lblNinteiKodoJohoSetsubi
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNinteiKodoJohoSetsubi.Appearance = Appearance4
        Me.lblNinteiKodoJohoSetsubi.JustifyPaddingLeft = 2
        Me.lblNinteiKodoJohoSetsubi.JustifyPaddingRight = 2
        Me.lblNinteiKodoJohoSetsubi.Location = New System.Drawing.Point(2, 919)
        Me.lblNinteiKodoJohoSetsubi.Name = "lblNinteiKodoJohoSetsubi"
        Me.lblNinteiKodoJohoSetsubi.Size = New System.Drawing.Size(239, 48)
        Me.lblNinteiKodoJohoSetsubi.TabIndex = 2198
        Me.lblNinteiKodoJohoSetsubi.Text = "認定特定高度情報通信技術活用設備を取得した場合の法人税額の特別控除"
        '
        'lblNinteiKodoJohoSetsubiNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNinteiKodoJohoSetsubiNo.Appearance = Appearance5
        Me.lblNinteiKodoJohoSetsubiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNinteiKodoJohoSetsubiNo.Location = New System.Drawing.Point(329, 919)
        Me.lblNinteiKodoJohoSetsubiNo.Name = "lblNinteiKodoJohoSetsubiNo"
        Me.lblNinteiKodoJohoSetsubiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblNinteiKodoJohoSetsubiNo.TabIndex = 2197
        Me.lblNinteiKodoJohoSetsubiNo.Text = "⑲"
        '
        'lblNinteiKodoJohoSetsubiToki
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNinteiKodoJohoSetsubiToki.Appearance = Appearance6
        Me.lblNinteiKodoJohoSetsubiToki.JustifyFull = True
        Me.lblNinteiKodoJohoSetsubiToki.JustifyPaddingLeft = 2
        Me.lblNinteiKodoJohoSetsubiToki.JustifyPaddingRight = 2
        Me.lblNinteiKodoJohoSetsubiToki.Location = New System.Drawing.Point(247, 919)
        Me.lblNinteiKodoJohoSetsubiToki.Name = "lblNinteiKodoJohoSetsubiToki"
        Me.lblNinteiKodoJohoSetsubiToki.Size = New System.Drawing.Size(80, 48)
        Me.lblNinteiKodoJohoSetsubiToki.TabIndex = 2196
        Me.lblNinteiKodoJohoSetsubiToki.Text = "当期分"
        '
        'txtNinteiKodoJohoSetsubiChokaKoseigakuToki
        '
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 936)
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Name = "txtNinteiKodoJohoSetsubiChokaKoseigakuToki"
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.TabIndex = 35
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki.Value = Nothing
        '
        'txtNinteiKodoJohoSetsubiKojoKanogakuToki
        '
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Location = New System.Drawing.Point(365, 936)
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Name = "txtNinteiKodoJohoSetsubiKojoKanogakuToki"
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.TabIndex = 34
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki.Value = Nothing
        '
        'lblNinteiKodoJohoSetsubiKojoKanogakuToki
        '
        Appearance7.TextVAlignAsString = "Top"
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Appearance = Appearance7
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Location = New System.Drawing.Point(351, 922)
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Name = "lblNinteiKodoJohoSetsubiKojoKanogakuToki"
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Size = New System.Drawing.Size(150, 15)
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.TabIndex = 2193
        Me.lblNinteiKodoJohoSetsubiKojoKanogakuToki.Text = "別表六(二十五)｢18」"
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine97.Location = New System.Drawing.Point(2, 663)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine97.TabIndex = 0
        Me.JalnorexLine97.TabStop = False
        '
        'lblChiikiKatsuryokuTatemonoShutokuToki
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.Appearance = Appearance8
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.JustifyFull = True
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.JustifyPaddingLeft = 5
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.JustifyPaddingRight = 5
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.Location = New System.Drawing.Point(247, 511)
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.Name = "lblChiikiKatsuryokuTatemonoShutokuToki"
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.Size = New System.Drawing.Size(80, 48)
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.TabIndex = 2191
        Me.lblChiikiKatsuryokuTatemonoShutokuToki.Text = "当期分"
        '
        'lblChiikiKatsuryokuTatemonoShutoku
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblChiikiKatsuryokuTatemonoShutoku.Appearance = Appearance9
        Me.lblChiikiKatsuryokuTatemonoShutoku.JustifyPaddingLeft = 2
        Me.lblChiikiKatsuryokuTatemonoShutoku.JustifyPaddingRight = 2
        Me.lblChiikiKatsuryokuTatemonoShutoku.Location = New System.Drawing.Point(2, 511)
        Me.lblChiikiKatsuryokuTatemonoShutoku.Name = "lblChiikiKatsuryokuTatemonoShutoku"
        Me.lblChiikiKatsuryokuTatemonoShutoku.Size = New System.Drawing.Size(239, 48)
        Me.lblChiikiKatsuryokuTatemonoShutoku.TabIndex = 2190
        Me.lblChiikiKatsuryokuTatemonoShutoku.Text = "地方活力向上地域等において特定建物等を取得した場合の法人税額の特別控除"
        '
        'lblChiikiKeizaiKikaishutokuKojo
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblChiikiKeizaiKikaishutokuKojo.Appearance = Appearance10
        Me.lblChiikiKeizaiKikaishutokuKojo.JustifyPaddingLeft = 2
        Me.lblChiikiKeizaiKikaishutokuKojo.JustifyPaddingRight = 2
        Me.lblChiikiKeizaiKikaishutokuKojo.Location = New System.Drawing.Point(2, 460)
        Me.lblChiikiKeizaiKikaishutokuKojo.Name = "lblChiikiKeizaiKikaishutokuKojo"
        Me.lblChiikiKeizaiKikaishutokuKojo.Size = New System.Drawing.Size(239, 48)
        Me.lblChiikiKeizaiKikaishutokuKojo.TabIndex = 2189
        Me.lblChiikiKeizaiKikaishutokuKojo.Text = "地域経済牽引事業の促進区域内において特定事業用機械等を取得した場合の法人税額の特別控除"
        '
        'txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki
        '
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Location = New System.Drawing.Point(365, 630)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Name = "txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki"
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.TabIndex = 25
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki.Value = Nothing
        '
        'txtChiikiKatsuryokuKoyozokaKojoKanogakuToki
        '
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Location = New System.Drawing.Point(365, 579)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Name = "txtChiikiKatsuryokuKoyozokaKojoKanogakuToki"
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.TabIndex = 22
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki.Value = Nothing
        '
        'lblFukkoSangyoKikaiShutokuZenkiKeiNo
        '
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.Location = New System.Drawing.Point(332, 1344)
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.Name = "lblFukkoSangyoKikaiShutokuZenkiKeiNo"
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.TabIndex = 2175
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.Text = "27"
        Me.lblFukkoSangyoKikaiShutokuZenkiKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine30.Location = New System.Drawing.Point(2, 816)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine30.TabIndex = 2161
        Me.JalnorexLine30.TabStop = False
        '
        'lblFukkoSangyoKikaiShutokuZenkiKei
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.Appearance = Appearance11
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.JustifyFull = True
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.JustifyPaddingLeft = 2
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.JustifyPaddingRight = 2
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.Location = New System.Drawing.Point(247, 1327)
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.Name = "lblFukkoSangyoKikaiShutokuZenkiKei"
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.Size = New System.Drawing.Size(80, 48)
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.TabIndex = 2146
        Me.lblFukkoSangyoKikaiShutokuZenkiKei.Text = "前期繰越分計"
        '
        'txtChushoTokuteiKeieiKojoKojoKanogakuToki
        '
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.ControlEffect = GrapeCity.Win.Input.ControlEffect.FlatReadOnly
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Location = New System.Drawing.Point(365, 783)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Name = "txtChushoTokuteiKeieiKojoKojoKanogakuToki"
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.TabIndex = 31
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki.Value = Nothing
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horz_Solid
        Me.JalnorexLine36.Location = New System.Drawing.Point(2, 969)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine36.TabIndex = 2139
        Me.JalnorexLine36.TabStop = False
        '
        'txtChushoTokuteiKeieiKojoChokaKoseigakuToki
        '
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Location = New System.Drawing.Point(523, 783)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Name = "txtChushoTokuteiKeieiKojoChokaKoseigakuToki"
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.TabIndex = 32
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 732)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Name = "txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei"
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TabIndex = 38
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TabStop = False
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 732)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Name = "txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei"
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
End Namespace
