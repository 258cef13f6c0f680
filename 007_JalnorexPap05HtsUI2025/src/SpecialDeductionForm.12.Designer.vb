Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtChushoShikenkenkyuhiSpecialKojogakuToki
        '
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.TabIndex = 2247
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.TabStop = False
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Value = Nothing
        '
        'lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki
        '
        Appearance60.TextVAlignAsString = "Top"
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Appearance = Appearance60
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 55)
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Name = "lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki"
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(100, 15)
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.TabIndex = 2246
        Me.lblChushoShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Text = "別表六(十)｢20｣"
        '
        'txtKyuyoUpKojoKanogakuToki
        '
        Me.txtKyuyoUpKojoKanogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoUpKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtKyuyoUpKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoUpKojoKanogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoUpKojoKanogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoUpKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoUpKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoUpKojoKanogakuToki.Location = New System.Drawing.Point(365, 885)
        Me.txtKyuyoUpKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoUpKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoUpKojoKanogakuToki.Name = "txtKyuyoUpKojoKanogakuToki"
        Me.txtKyuyoUpKojoKanogakuToki.ReadOnly = True
        Me.txtKyuyoUpKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoUpKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoUpKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoUpKojoKanogakuToki.TabIndex = 38
        Me.txtKyuyoUpKojoKanogakuToki.TabStop = False
        Me.txtKyuyoUpKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoUpKojoKanogakuToki.Value = Nothing
        '
        'txtKyuyoChokaKoseigakuToki
        '
        Me.txtKyuyoChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtKyuyoChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKyuyoChokaKoseigakuToki.Location = New System.Drawing.Point(523, 885)
        Me.txtKyuyoChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoChokaKoseigakuToki.Name = "txtKyuyoChokaKoseigakuToki"
        Me.txtKyuyoChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoChokaKoseigakuToki.TabIndex = 33
        Me.txtKyuyoChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKyuyoChokaKoseigakuToki.Value = Nothing
        '
        'lblKyuyoUpKojoKanogakuTokiSanshosaki
        '
        Appearance61.TextVAlignAsString = "Top"
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Appearance = Appearance61
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 871)
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Name = "lblKyuyoUpKojoKanogakuTokiSanshosaki"
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.TabIndex = 2243
        Me.lblKyuyoUpKojoKanogakuTokiSanshosaki.Text = "別表六(二十四)｢37」"
        '
        'lblKyuyoUpKojoKanogaku
        '
        Appearance62.TextHAlignAsString = "Left"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoKanogaku.Appearance = Appearance62
        Me.lblKyuyoUpKojoKanogaku.JustifyPaddingLeft = 2
        Me.lblKyuyoUpKojoKanogaku.JustifyPaddingRight = 2
        Me.lblKyuyoUpKojoKanogaku.Location = New System.Drawing.Point(2, 817)
        Me.lblKyuyoUpKojoKanogaku.Name = "lblKyuyoUpKojoKanogaku"
        Me.lblKyuyoUpKojoKanogaku.Size = New System.Drawing.Size(239, 99)
        Me.lblKyuyoUpKojoKanogaku.TabIndex = 2242
        Me.lblKyuyoUpKojoKanogaku.Text = "給与等の支給額が増加した場合の法人税額の特別控除"
        '
        'lblKyuyoUpKojoKanogakuNo
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoKanogakuNo.Appearance = Appearance63
        Me.lblKyuyoUpKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoUpKojoKanogakuNo.Location = New System.Drawing.Point(329, 868)
        Me.lblKyuyoUpKojoKanogakuNo.Name = "lblKyuyoUpKojoKanogakuNo"
        Me.lblKyuyoUpKojoKanogakuNo.Size = New System.Drawing.Size(20, 48)
        Me.lblKyuyoUpKojoKanogakuNo.TabIndex = 2241
        Me.lblKyuyoUpKojoKanogakuNo.Text = "⑱"
        '
        'lblKyuyoUpKojoKanogakuToki
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKyuyoUpKojoKanogakuToki.Appearance = Appearance64
        Me.lblKyuyoUpKojoKanogakuToki.JustifyFull = True
        Me.lblKyuyoUpKojoKanogakuToki.JustifyPaddingLeft = 2
        Me.lblKyuyoUpKojoKanogakuToki.JustifyPaddingRight = 2
        Me.lblKyuyoUpKojoKanogakuToki.Location = New System.Drawing.Point(247, 868)
        Me.lblKyuyoUpKojoKanogakuToki.Name = "lblKyuyoUpKojoKanogakuToki"
        Me.lblKyuyoUpKojoKanogakuToki.Size = New System.Drawing.Size(80, 48)
        Me.lblKyuyoUpKojoKanogakuToki.TabIndex = 2240
        Me.lblKyuyoUpKojoKanogakuToki.Text = "当期分"
        '
        'txtShikenkenkyuhiSpecialKojogakuToki
        '
        Me.txtShikenkenkyuhiSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenkenkyuhiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenkenkyuhiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShikenkenkyuhiSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikenkenkyuhiSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShikenkenkyuhiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShikenkenkyuhiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 18)
        Me.txtShikenkenkyuhiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikenkenkyuhiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Name = "txtShikenkenkyuhiSpecialKojogakuToki"
        Me.txtShikenkenkyuhiSpecialKojogakuToki.ReadOnly = True
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenkenkyuhiSpecialKojogakuToki.TabIndex = 2237
        Me.txtShikenkenkyuhiSpecialKojogakuToki.TabStop = False
        Me.txtShikenkenkyuhiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShikenkenkyuhiSpecialKojogakuToki.Value = Nothing
        '
        'lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki
        '
        Appearance65.TextVAlignAsString = "Top"
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Appearance = Appearance65
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 4)
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Name = "lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki"
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(100, 15)
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.TabIndex = 2236
        Me.lblShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Text = "別表六(九)｢23｣"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(665, 0)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 1479)
        Me.JalnorexLine43.TabIndex = 2235
        Me.JalnorexLine43.TabStop = False
        '
        'txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki
        '
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Location = New System.Drawing.Point(365, 1089)
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Name = "txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki"
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.TabIndex = 43
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki.Value = Nothing
        '
        'txtJigyoTekioSetsubiKojoKanogakuKurinobeToki
        '
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Location = New System.Drawing.Point(365, 1038)
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Name = "txtJigyoTekioSetsubiKojoKanogakuKurinobeToki"
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.TabIndex = 40
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki.Value = Nothing
        '
        'txtJigyoTekioSetsubiKojoKanogakuJyohoToki
        '
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Location = New System.Drawing.Point(365, 987)
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Name = "txtJigyoTekioSetsubiKojoKanogakuJyohoToki"
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.TabIndex = 37
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki.Value = Nothing
        '
        'lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki
        '
        Appearance66.TextVAlignAsString = "Top"
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Appearance = Appearance66
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Location = New System.Drawing.Point(351, 1075)
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Name = "lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki"
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.TabIndex = 2234
        Me.lblJigyoTekioSetsubiKojoKanogakuKoritsukaTokiSanshosaki.Text = "別表六(二十六)｢38」"
        '
        'lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki
        '
        Appearance67.TextVAlignAsString = "Top"
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Appearance = Appearance67
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Location = New System.Drawing.Point(351, 1024)
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Name = "lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki"
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.TabIndex = 2233
        Me.lblJigyoTekioSetsubiKojoKanogakuKurinobeTokiSanshosaki.Text = "別表六(二十六)｢26」"
        '
        'lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki
        '
        Appearance68.TextVAlignAsString = "Top"
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Appearance = Appearance68
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Location = New System.Drawing.Point(351, 973)
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Name = "lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki"
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.TabIndex = 2232
        Me.lblJigyoTekioSetsubiKojoKanogakuJyohoTokiSanshosaki.Text = "別表六(二十六)｢19」"
        '
        'txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki
        '
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Location = New System.Drawing.Point(523, 1089)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Name = "txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki"
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.TabIndex = 44
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki.Value = Nothing
        '
        'txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki
        '
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Location = New System.Drawing.Point(523, 1038)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Name = "txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki"
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.TabIndex = 41
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki.Value = Nothing
        '
        'txtJigyoTekioSetsubiChokaKoseigakuJyohoToki
        '
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.ClearAction = GrapeCity.Win.Input.ClearAction.FormatInitialValue
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Location = New System.Drawing.Point(523, 987)
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Name = "txtJigyoTekioSetsubiChokaKoseigakuJyohoToki"
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.TabIndex = 38
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki.Value = Nothing
        '
        'lblJigyoTekioSetsubi
        '
        Appearance69.TextHAlignAsString = "Left"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblJigyoTekioSetsubi.Appearance = Appearance69
        Me.lblJigyoTekioSetsubi.JustifyPaddingLeft = 2
        Me.lblJigyoTekioSetsubi.JustifyPaddingRight = 2
        Me.lblJigyoTekioSetsubi.Location = New System.Drawing.Point(2, 970)
        Me.lblJigyoTekioSetsubi.Name = "lblJigyoTekioSetsubi"
        Me.lblJigyoTekioSetsubi.Size = New System.Drawing.Size(239, 150)
        Me.lblJigyoTekioSetsubi.TabIndex = 2225
        Me.lblJigyoTekioSetsubi.Text = "情報技術事業適応設備を取得した場合、事業適応繰延資産となる費用を支出した場合又は生産工程効率化等設備を取得した場合の法人税額の特別控除"
        '
        'lblJigyoTekioSetsubiKoritsukaNo
        '
        Me.lblJigyoTekioSetsubiKoritsukaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiKoritsukaNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoTekioSetsubiKoritsukaNo.IsEllipse = True
        Me.lblJigyoTekioSetsubiKoritsukaNo.Location = New System.Drawing.Point(332, 1089)
        Me.lblJigyoTekioSetsubiKoritsukaNo.Name = "lblJigyoTekioSetsubiKoritsukaNo"
        Me.lblJigyoTekioSetsubiKoritsukaNo.Size = New System.Drawing.Size(14, 14)
        Me.lblJigyoTekioSetsubiKoritsukaNo.TabIndex = 2214
        Me.lblJigyoTekioSetsubiKoritsukaNo.TabStop = False
        Me.lblJigyoTekioSetsubiKoritsukaNo.Text = "22"
        Me.lblJigyoTekioSetsubiKoritsukaNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoTekioSetsubiJyohoNo
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblJigyoTekioSetsubiJyohoNo.Appearance = Appearance70
    End Sub

End Class
