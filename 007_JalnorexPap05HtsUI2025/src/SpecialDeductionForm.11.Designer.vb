Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid
Imports Infragistics.Win
Imports Jalnorex.Pap05.Framework.Library.ServiceGateway
Imports Jalnorex.Pap05.Framework.Library

Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

    '-----------------------------------------------------------------
    ' Windows フォーム デザイナで必要です。
    '-----------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki
        '
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.TabIndex = 21
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki
        '
        appearance3.TextVAlignAsString = "Top"
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance3
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 514)
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Name = "lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki"
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2267
        Me.lblChiikiKatsuryokuTatemonoShutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(二十)｢18」"
        '
        'txtChiikiKeizaiKikaishutokuSpecialKojogakuToki
        '
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 477)
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Name = "txtChiikiKeizaiKikaishutokuSpecialKojogakuToki"
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.TabIndex = 18
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki
        '
        appearance88.TextVAlignAsString = "Top"
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance88
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 463)
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Name = "lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki"
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2265
        Me.lblChiikiKeizaiKikaishutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(十九)｢20」"
        '
        'txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki
        '
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 426)
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Name = "txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki"
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.TabIndex = 15
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki
        '
        appearance89.TextVAlignAsString = "Top"
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance89
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 412)
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Name = "lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki"
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2263
        Me.lblKokusaisenryakuSpecialKikaishutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(十八)｢25」"
        '
        'txtKokkasenryakuKikaishutokuSpecialKojogakuToki
        '
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 375)
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Name = "txtKokkasenryakuKikaishutokuSpecialKojogakuToki"
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.TabIndex = 12
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki
        '
        appearance73.TextVAlignAsString = "Top"
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance73
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 361)
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Name = "lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki"
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(110, 15)
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2261
        Me.lblKokkasenryakuKikaishutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(十七)｢25」"
        '
        'txtOkinawaKikaishutokuSpecialKojogakuToki
        '
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 324)
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Name = "txtOkinawaKikaishutokuSpecialKojogakuToki"
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.TabIndex = 9
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOkinawaKikaishutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki
        '
        appearance74.TextVAlignAsString = "Top"
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance74
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 310)
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Name = "lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki"
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(110, 15)
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2259
        Me.lblOkinawaKikaishutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(十六)｢18」"
        '
        'txtOkinawaKikaishutokuSpecialKojogakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 273)
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Name = "txtOkinawaKikaishutokuSpecialKojogakuZenkiKei"
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.TabIndex = 6
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei.Value = Nothing
        '
        'lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki
        '
        appearance140.TextVAlignAsString = "Top"
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Appearance = appearance140
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(667, 259)
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Name = "lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki"
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(110, 15)
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.TabIndex = 2257
        Me.lblOkinawaKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Text = "別表六(十六)｢23」"
        '
        'txtChushoKikaishutokuSpecialKojogakuToki
        '
        Me.txtChushoKikaishutokuSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaishutokuSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaishutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 222)
        Me.txtChushoKikaishutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Name = "txtChushoKikaishutokuSpecialKojogakuToki"
        Me.txtChushoKikaishutokuSpecialKojogakuToki.ReadOnly = True
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuSpecialKojogakuToki.TabIndex = 2255
        Me.txtChushoKikaishutokuSpecialKojogakuToki.TabStop = False
        Me.txtChushoKikaishutokuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtChushoKikaishutokuSpecialKojogakuToki.Value = Nothing
        '
        'lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki
        '
        appearance141.TextVAlignAsString = "Top"
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Appearance = appearance141
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 208)
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Name = "lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki"
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.TabIndex = 2254
        Me.lblChushoKikaishutokuSpecialKojogakuTokiSanshosaki.Text = "別表六(十五)｢16｣"
        '
        'txtChushoKikaishutokuSpecialKojogakuZenkiKei
        '
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 171)
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Name = "txtChushoKikaishutokuSpecialKojogakuZenkiKei"
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.ReadOnly = True
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.TabIndex = 2253
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.TabStop = False
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei.Value = Nothing
        '
        'lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki
        '
        appearance271.TextVAlignAsString = "Top"
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Appearance = appearance271
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(667, 157)
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Name = "lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki"
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.TabIndex = 2252
        Me.lblChushoKikaishutokuSpecialKojogakuZenkiKeiSanshosaki.Text = "別表六(十五)｢21｣"
        '
        'txtSpecialShikenkenkyuhiSpecialKojogakuToki
        '
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 120)
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Name = "txtSpecialShikenkenkyuhiSpecialKojogakuToki"
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.ReadOnly = True
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.TabIndex = 2249
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.TabStop = False
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki.Value = Nothing
        '
        'lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki
        '
        appearance272.TextVAlignAsString = "Top"
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Appearance = appearance272
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 106)
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Name = "lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki"
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.TabIndex = 2248
        Me.lblSpecialShikenkenkyuhiSpecialKojogakuTokiSanshosaki.Text = "別表六(十二)｢11｣"
        '
        'txtChushoShikenkenkyuhiSpecialKojogakuToki
        '
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 69)
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Name = "txtChushoShikenkenkyuhiSpecialKojogakuToki"
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.ReadOnly = True
        Me.txtChushoShikenkenkyuhiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
    End Sub

End Class
