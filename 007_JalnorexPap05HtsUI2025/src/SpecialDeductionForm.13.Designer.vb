Partial Public Class frmHtsB06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        DirectCast(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.TabIndex = 37
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.TabStop = False
        DirectCast(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki
        '
        Appearance85.TextVAlignAsString = "Top"
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Appearance = Appearance85
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 769)
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Name = "lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki"
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.TabIndex = 2135
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuTokiSanshosaki.Text = "別表六(二十三)｢18」"
        '
        'lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki
        '
        Appearance76.TextVAlignAsString = "Top"
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Appearance = Appearance76
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(509, 718)
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Name = "lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki"
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(145, 15)
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.TabIndex = 2136
        Me.lblChushoTokuteiKeieiKojoChokaKoseigakuZenkiKeiSanshosaki.Text = "別表六(六)付表｢2の⑪」"
        '
        'lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki
        '
        Appearance84.TextVAlignAsString = "Top"
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Appearance = Appearance84
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(351, 718)
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Name = "lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki"
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(145, 15)
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.TabIndex = 2137
        Me.lblChushoTokuteiKeieiKojoKojoKanogakuZenkiKeiSanshosaki.Text = "別表六(六)付表｢1の⑪」"
        '
        'lblChushoTokuteiKeieiKojoZenkiKei
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoZenkiKei.Appearance = Appearance74
        Me.lblChushoTokuteiKeieiKojoZenkiKei.JustifyFull = True
        Me.lblChushoTokuteiKeieiKojoZenkiKei.JustifyPaddingLeft = 2
        Me.lblChushoTokuteiKeieiKojoZenkiKei.JustifyPaddingRight = 2
        Me.lblChushoTokuteiKeieiKojoZenkiKei.Location = New System.Drawing.Point(247, 715)
        Me.lblChushoTokuteiKeieiKojoZenkiKei.Name = "lblChushoTokuteiKeieiKojoZenkiKei"
        Me.lblChushoTokuteiKeieiKojoZenkiKei.Size = New System.Drawing.Size(80, 48)
        Me.lblChushoTokuteiKeieiKojoZenkiKei.TabIndex = 2132
        Me.lblChushoTokuteiKeieiKojoZenkiKei.Text = "前期繰越分計"
        '
        'txtChiikiKeizaiKikaishutokuKojoKanogakuToki
        '
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 477)
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Name = "txtChiikiKeizaiKikaishutokuKojoKanogakuToki"
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki.TabIndex = 16
        DirectCast(Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtChiikiKeizaiKikaishutokuChokaKoseigakuToki
        '
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Location = New System.Drawing.Point(523, 477)
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Name = "txtChiikiKeizaiKikaishutokuChokaKoseigakuToki"
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki.TabIndex = 17
        DirectCast(Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki
        '
        Appearance80.TextVAlignAsString = "Top"
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Appearance = Appearance80
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 463)
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Name = "lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki"
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.TabIndex = 2129
        Me.lblChiikiKeizaiKikaishutokuKojoKanogakuTokiSanshosaki.Text = "別表六(十九)｢18」"
        '
        'lblKokkasenryakuKikaishutokuTokiNo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKokkasenryakuKikaishutokuTokiNo.Appearance = Appearance24
        Me.lblKokkasenryakuKikaishutokuTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokkasenryakuKikaishutokuTokiNo.Location = New System.Drawing.Point(329, 358)
        Me.lblKokkasenryakuKikaishutokuTokiNo.Name = "lblKokkasenryakuKikaishutokuTokiNo"
        Me.lblKokkasenryakuKikaishutokuTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblKokkasenryakuKikaishutokuTokiNo.TabIndex = 2128
        Me.lblKokkasenryakuKikaishutokuTokiNo.Text = "⑧"
        '
        'lblKokkasenryakuKikaishutokuToki
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKokkasenryakuKikaishutokuToki.Appearance = Appearance27
        Me.lblKokkasenryakuKikaishutokuToki.JustifyFull = True
        Me.lblKokkasenryakuKikaishutokuToki.JustifyPaddingLeft = 2
        Me.lblKokkasenryakuKikaishutokuToki.JustifyPaddingRight = 2
        Me.lblKokkasenryakuKikaishutokuToki.Location = New System.Drawing.Point(247, 358)
        Me.lblKokkasenryakuKikaishutokuToki.Name = "lblKokkasenryakuKikaishutokuToki"
        Me.lblKokkasenryakuKikaishutokuToki.Size = New System.Drawing.Size(80, 48)
        Me.lblKokkasenryakuKikaishutokuToki.TabIndex = 2127
        Me.lblKokkasenryakuKikaishutokuToki.Text = "当期分"
        '
        'lblKokkasenryakuKikaishutoku
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKokkasenryakuKikaishutoku.Appearance = Appearance26
        Me.lblKokkasenryakuKikaishutoku.JustifyPaddingLeft = 2
        Me.lblKokkasenryakuKikaishutoku.JustifyPaddingRight = 2
        Me.lblKokkasenryakuKikaishutoku.Location = New System.Drawing.Point(2, 358)
        Me.lblKokkasenryakuKikaishutoku.Name = "lblKokkasenryakuKikaishutoku"
        Me.lblKokkasenryakuKikaishutoku.Size = New System.Drawing.Size(239, 48)
        Me.lblKokkasenryakuKikaishutoku.TabIndex = 2126
        Me.lblKokkasenryakuKikaishutoku.Text = "国家戦略特別区域において機械等を取得した場合の法人税額の特別控除"
        '
        'txtChushoShikenkenkyuhiChokaKoseigakuToki
        '
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 69)
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Name = "txtChushoShikenkenkyuhiChokaKoseigakuToki"
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiChokaKoseigakuToki.TabIndex = 3
        DirectCast(Me.txtChushoShikenkenkyuhiChokaKoseigakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtChushoShikenkenkyuhiChokaKoseigakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtChushoShikenkenkyuhiKojoKanogakuToki
        '
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Location = New System.Drawing.Point(365, 69)
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Name = "txtChushoShikenkenkyuhiKojoKanogakuToki"
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.ReadOnly = True
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.TabIndex = 7
        Me.txtChushoShikenkenkyuhiKojoKanogakuToki.TabStop = False
        DirectCast(Me.txtChushoShikenkenkyuhiKojoKanogakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtChushoShikenkenkyuhiKojoKanogakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki
        '
        Appearance58.TextVAlignAsString = "Top"
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Appearance = Appearance58
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 55)
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Name = "lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki"
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(100, 15)
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.TabIndex = 2124
        Me.lblChushoShikenkenkyuhiKojoKanogakuTokiSanshosaki.Text = "別表六(十)｢18｣"
        '
        'lblChushoShikenkenkyuhiTokiNo
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblChushoShikenkenkyuhiTokiNo.Appearance = Appearance60
        Me.lblChushoShikenkenkyuhiTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoShikenkenkyuhiTokiNo.Location = New System.Drawing.Point(329, 52)
        Me.lblChushoShikenkenkyuhiTokiNo.Name = "lblChushoShikenkenkyuhiTokiNo"
        Me.lblChushoShikenkenkyuhiTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblChushoShikenkenkyuhiTokiNo.TabIndex = 2123
        Me.lblChushoShikenkenkyuhiTokiNo.Text = "②"
        '
        'lblChushoShikenkenkyuhiToki
        '
        Appearance81.TextHAlignAsString = "Center"
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblChushoShikenkenkyuhiToki.Appearance = Appearance81
        Me.lblChushoShikenkenkyuhiToki.JustifyFull = True
        Me.lblChushoShikenkenkyuhiToki.JustifyPaddingLeft = 2
        Me.lblChushoShikenkenkyuhiToki.JustifyPaddingRight = 2
        Me.lblChushoShikenkenkyuhiToki.Location = New System.Drawing.Point(247, 52)
        Me.lblChushoShikenkenkyuhiToki.Name = "lblChushoShikenkenkyuhiToki"
        Me.lblChushoShikenkenkyuhiToki.Size = New System.Drawing.Size(80, 48)
        Me.lblChushoShikenkenkyuhiToki.TabIndex = 2122
        Me.lblChushoShikenkenkyuhiToki.Text = "当期分"
        '
        'lblChushoShikenkenkyuhi
        '
        Appearance82.TextHAlignAsString = "Left"
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblChushoShikenkenkyuhi.Appearance = Appearance82
        Me.lblChushoShikenkenkyuhi.JustifyPaddingLeft = 2
        Me.lblChushoShikenkenkyuhi.JustifyPaddingRight = 2
        Me.lblChushoShikenkenkyuhi.Location = New System.Drawing.Point(2, 52)
        Me.lblChushoShikenkenkyuhi.Name = "lblChushoShikenkenkyuhi"
        Me.lblChushoShikenkenkyuhi.Size = New System.Drawing.Size(239, 48)
        Me.lblChushoShikenkenkyuhi.TabIndex = 2121
        Me.lblChushoShikenkenkyuhi.Text = "中小企業者等の試験研究費の額に係る法人税額の特別控除"
        '
        'lblFukkoSangyoKoyoTokiNo
        '
        Me.lblFukkoSangyoKoyoTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKoyoTokiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKoyoTokiNo.IsEllipse = True
        Me.lblFukkoSangyoKoyoTokiNo.Location = New System.Drawing.Point(332, 1446)
        Me.lblFukkoSangyoKoyoTokiNo.Name = "lblFukkoSangyoKoyoTokiNo"
        Me.lblFukkoSangyoKoyoTokiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKoyoTokiNo.TabIndex = 2119
        Me.lblFukkoSangyoKoyoTokiNo.TabStop = False
        Me.lblFukkoSangyoKoyoTokiNo.Text = "29"
        Me.lblFukkoSangyoKoyoTokiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFukkoSangyoKikaiShutokuTokiNo
        '
        Me.lblFukkoSangyoKikaiShutokuTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuTokiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblFukkoSangyoKikaiShutokuTokiNo.IsEllipse = True
        Me.lblFukkoSangyoKikaiShutokuTokiNo.Location = New System.Drawing.Point(332, 1395)
        Me.lblFukkoSangyoKikaiShutokuTokiNo.Name = "lblFukkoSangyoKikaiShutokuTokiNo"
        Me.lblFukkoSangyoKikaiShutokuTokiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuTokiNo.TabIndex = 2118
        Me.lblFukkoSangyoKikaiShutokuTokiNo.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuTokiNo.Text = "28"
        Me.lblFukkoSangyoKikaiShutokuTokiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtFukkoSangyoKoyoChokaKoseigakuToki
        '
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Location = New System.Drawing.Point(523, 1446)
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Name = "txtFukkoSangyoKoyoChokaKoseigakuToki"
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoChokaKoseigakuToki.TabIndex = 65
        DirectCast(Me.txtFukkoSangyoKoyoChokaKoseigakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtFukkoSangyoKoyoChokaKoseigakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFukkoSangyoKoyoKojoKanogakuToki
        '
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Location = New System.Drawing.Point(365, 1446)
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Name = "txtFukkoSangyoKoyoKojoKanogakuToki"
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoKojoKanogakuToki.TabIndex = 64
        DirectCast(Me.txtFukkoSangyoKoyoKojoKanogakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtFukkoSangyoKoyoKojoKanogakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigakuToki
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Location = New System.Drawing.Point(523, 1395)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigakuToki"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki.TabIndex = 62
        DirectCast(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuKojoKanogakuToki
        '
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 1395)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Name = "txtFukkoSangyoKikaiShutokuKojoKanogakuToki"
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki.TabIndex = 61
        DirectCast(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki, GrapeCity.Win.Input.EditBase).TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        DirectCast(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAllValue
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
    End Sub

End Class
