Partial Class frmHtsC06x05_Old
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim UltraLabel6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim UltraLabel8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txt23Shokei
        '
        Me.txt23Shokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt23Shokei.Location = New System.Drawing.Point(265, 864)
        Me.txt23Shokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt23Shokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt23Shokei.Name = "txt23Shokei"
        Me.txt23Shokei.ReadOnly = True
        Me.txt23Shokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt23Shokei.Size = New System.Drawing.Size(136, 21)
        Me.txt23Shokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt23Shokei.TabIndex = 22
        Me.txt23Shokei.Value = Nothing
        '
        'txt20KobutsuShotoku
        '
        Me.txt20KobutsuShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt20KobutsuShotoku.CalculateValue = 0D
        Me.txt20KobutsuShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt20KobutsuShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt20KobutsuShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt20KobutsuShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt20KobutsuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt20KobutsuShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt20KobutsuShotoku.Location = New System.Drawing.Point(265, 750)
        Me.txt20KobutsuShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt20KobutsuShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt20KobutsuShotoku.Name = "txt20KobutsuShotoku"
        Me.txt20KobutsuShotoku.ReadOnly = True
        Me.txt20KobutsuShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt20KobutsuShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt20KobutsuShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt20KobutsuShotoku.TabIndex = 19
        Me.txt20KobutsuShotoku.Value = Nothing
        '
        'txt18SaiKariKei
        '
        Me.txt18SaiKariKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt18SaiKariKei.CalculateValue = 0D
        Me.txt18SaiKariKei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt18SaiKariKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt18SaiKariKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt18SaiKariKei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt18SaiKariKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt18SaiKariKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt18SaiKariKei.Location = New System.Drawing.Point(265, 674)
        Me.txt18SaiKariKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt18SaiKariKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt18SaiKariKei.Name = "txt18SaiKariKei"
        Me.txt18SaiKariKei.ReadOnly = True
        Me.txt18SaiKariKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt18SaiKariKei.Size = New System.Drawing.Size(136, 21)
        Me.txt18SaiKariKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt18SaiKariKei.TabIndex = 17
        Me.txt18SaiKariKei.Value = Nothing
        '
        'txt17GaikokuJigyoKizokuShotoku
        '
        Me.txt17GaikokuJigyoKizokuShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt17GaikokuJigyoKizokuShotoku.CalculateValue = 0D
        Me.txt17GaikokuJigyoKizokuShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt17GaikokuJigyoKizokuShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt17GaikokuJigyoKizokuShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt17GaikokuJigyoKizokuShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt17GaikokuJigyoKizokuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt17GaikokuJigyoKizokuShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt17GaikokuJigyoKizokuShotoku.Location = New System.Drawing.Point(265, 636)
        Me.txt17GaikokuJigyoKizokuShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt17GaikokuJigyoKizokuShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt17GaikokuJigyoKizokuShotoku.Name = "txt17GaikokuJigyoKizokuShotoku"
        Me.txt17GaikokuJigyoKizokuShotoku.ReadOnly = True
        Me.txt17GaikokuJigyoKizokuShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt17GaikokuJigyoKizokuShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt17GaikokuJigyoKizokuShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt17GaikokuJigyoKizokuShotoku.TabIndex = 16
        Me.txt17GaikokuJigyoKizokuShotoku.Value = Nothing
        '
        'txt07Shokei
        '
        Me.txt07Shokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt07Shokei.CalculateValue = 0D
        Me.txt07Shokei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt07Shokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt07Shokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt07Shokei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt07Shokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt07Shokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt07Shokei.Location = New System.Drawing.Point(265, 294)
        Me.txt07Shokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt07Shokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt07Shokei.Name = "txt07Shokei"
        Me.txt07Shokei.ReadOnly = True
        Me.txt07Shokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt07Shokei.Size = New System.Drawing.Size(136, 21)
        Me.txt07Shokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt07Shokei.TabIndex = 7
        Me.txt07Shokei.Value = Nothing
        '
        'txt01ShotokuKobetsuShotoku
        '
        Me.txt01ShotokuKobetsuShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt01ShotokuKobetsuShotoku.CalculateValue = 0D
        Me.txt01ShotokuKobetsuShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt01ShotokuKobetsuShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt01ShotokuKobetsuShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt01ShotokuKobetsuShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt01ShotokuKobetsuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt01ShotokuKobetsuShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt01ShotokuKobetsuShotoku.Location = New System.Drawing.Point(265, 32)
        Me.txt01ShotokuKobetsuShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt01ShotokuKobetsuShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt01ShotokuKobetsuShotoku.Name = "txt01ShotokuKobetsuShotoku"
        Me.txt01ShotokuKobetsuShotoku.ReadOnly = True
        Me.txt01ShotokuKobetsuShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt01ShotokuKobetsuShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt01ShotokuKobetsuShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt01ShotokuKobetsuShotoku.TabIndex = 1
        Me.txt01ShotokuKobetsuShotoku.Value = Nothing
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBiko.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBiko.HighlightText = True
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtBiko.IsScaleChanging = False
        Me.txtBiko.Location = New System.Drawing.Point(493, 408)
        Me.txtBiko.MaxLength = 30
        Me.txtBiko.MaxRow = 4
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtBiko.Size = New System.Drawing.Size(250, 74)
        Me.txtBiko.TabIndex = 43
        Me.txtBiko.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txt25KurikoshiSonkinSaigaiSonkinTokiKojo
        '
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.CalculateValue = 0D
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Location = New System.Drawing.Point(265, 940)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Name = "txt25KurikoshiSonkinSaigaiSonkinTokiKojo"
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.ReadOnly = True
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Size = New System.Drawing.Size(136, 21)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.TabIndex = 24
        Me.txt25KurikoshiSonkinSaigaiSonkinTokiKojo.Value = Nothing
        '
        'txt06ItenShisanJodoRieki
        '
        Me.txt06ItenShisanJodoRieki.BackColor = System.Drawing.Color.White
        Me.txt06ItenShisanJodoRieki.CalculateValue = 0D
        Me.txt06ItenShisanJodoRieki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt06ItenShisanJodoRieki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt06ItenShisanJodoRieki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt06ItenShisanJodoRieki.DisabledForeColor = System.Drawing.Color.Black
        Me.txt06ItenShisanJodoRieki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt06ItenShisanJodoRieki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt06ItenShisanJodoRieki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt06ItenShisanJodoRieki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt06ItenShisanJodoRieki.Location = New System.Drawing.Point(265, 251)
        Me.txt06ItenShisanJodoRieki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt06ItenShisanJodoRieki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt06ItenShisanJodoRieki.Name = "txt06ItenShisanJodoRieki"
        Me.txt06ItenShisanJodoRieki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt06ItenShisanJodoRieki.Size = New System.Drawing.Size(136, 20)
        Me.txt06ItenShisanJodoRieki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt06ItenShisanJodoRieki.TabIndex = 6
        Me.txt06ItenShisanJodoRieki.Value = Nothing
        '
        'txt12TokuteiMokutekiToshihojinSonkinSannyu
        '
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.BackColor = System.Drawing.Color.White
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.CalculateValue = 0D
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Location = New System.Drawing.Point(265, 449)
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Name = "txt12TokuteiMokutekiToshihojinSonkinSannyu"
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Size = New System.Drawing.Size(136, 20)
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.TabIndex = 11
        Me.txt12TokuteiMokutekiToshihojinSonkinSannyu.Value = Nothing
        '
        'txt14HitekikakugoItenshisanJodoSonshitsu
        '
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.BackColor = System.Drawing.Color.White
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.CalculateValue = 0D
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisabledForeColor = System.Drawing.Color.Black
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Location = New System.Drawing.Point(265, 525)
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Name = "txt14HitekikakugoItenshisanJodoSonshitsu"
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Size = New System.Drawing.Size(136, 20)
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.TabIndex = 13
        Me.txt14HitekikakugoItenshisanJodoSonshitsu.Value = Nothing
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.VerticalLine
        Me.JalnorexLine45.Location = New System.Drawing.Point(407, 392)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine45.TabIndex = 2073
        Me.JalnorexLine45.TabStop = False
        '
        'lbl18SaiKariKei2
        '
        UltraLabel6.TextVAlignAsString = "Middle"
        Me.lbl18SaiKariKei2.Appearance = UltraLabel6
        Me.lbl18SaiKariKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl18SaiKariKei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl18SaiKariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18SaiKariKei2.Location = New System.Drawing.Point(196, 668)
        Me.lbl18SaiKariKei2.Name = "lbl18SaiKariKei2"
        Me.lbl18SaiKariKei2.Size = New System.Drawing.Size(48, 36)
        Me.lbl18SaiKariKei2.TabIndex = 2096
        Me.lbl18SaiKariKei2.Text = "⑮－⑯"
        '
        'lbl16KariKei2
        '
        UltraLabel8.TextVAlignAsString = "Middle"
        Me.lbl16KariKei2.Appearance = UltraLabel8
        Me.lbl16KariKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl16KariKei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl16KariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16KariKei2.Location = New System.Drawing.Point(168, 593)
        Me.lbl16KariKei2.Name = "lbl16KariKei2"
        Me.lbl16KariKei2.Size = New System.Drawing.Size(76, 36)
        Me.lbl16KariKei2.TabIndex = 2095
        Me.lbl16KariKei2.Text = "①＋⑦－⑭"
        '
        'txt34KobutsuShotoku
        '
        Me.txt34KobutsuShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt34KobutsuShotoku.CalculateValue = 0D
        Me.txt34KobutsuShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt34KobutsuShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt34KobutsuShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt34KobutsuShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txt34KobutsuShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt34KobutsuShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt34KobutsuShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt34KobutsuShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt34KobutsuShotoku.Location = New System.Drawing.Point(683, 354)
        Me.txt34KobutsuShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt34KobutsuShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt34KobutsuShotoku.Name = "txt34KobutsuShotoku"
        Me.txt34KobutsuShotoku.ReadOnly = True
        Me.txt34KobutsuShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt34KobutsuShotoku.Size = New System.Drawing.Size(136, 21)
        Me.txt34KobutsuShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt34KobutsuShotoku.TabIndex = 42
        Me.txt34KobutsuShotoku.TabStop = False
        Me.txt34KobutsuShotoku.Value = Nothing
        '
        'txt33KosanzeiKobutsuKakaku
        '
        Me.txt33KosanzeiKobutsuKakaku.BackColor = System.Drawing.Color.White
        Me.txt33KosanzeiKobutsuKakaku.CalculateValue = 0D
        Me.txt33KosanzeiKobutsuKakaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt33KosanzeiKobutsuKakaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt33KosanzeiKobutsuKakaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt33KosanzeiKobutsuKakaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt33KosanzeiKobutsuKakaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt33KosanzeiKobutsuKakaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt33KosanzeiKobutsuKakaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt33KosanzeiKobutsuKakaku.Location = New System.Drawing.Point(683, 301)
        Me.txt33KosanzeiKobutsuKakaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt33KosanzeiKobutsuKakaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt33KosanzeiKobutsuKakaku.Name = "txt33KosanzeiKobutsuKakaku"
        Me.txt33KosanzeiKobutsuKakaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt33KosanzeiKobutsuKakaku.Size = New System.Drawing.Size(136, 20)
        Me.txt33KosanzeiKobutsuKakaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt33KosanzeiKobutsuKakaku.TabIndex = 41
        Me.txt33KosanzeiKobutsuKakaku.Value = Nothing
        '
        'txt32SeisanhinShunyu
        '
        Me.txt32SeisanhinShunyu.BackColor = System.Drawing.Color.White
        Me.txt32SeisanhinShunyu.CalculateValue = 0D
        Me.txt32SeisanhinShunyu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt32SeisanhinShunyu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt32SeisanhinShunyu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt32SeisanhinShunyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt32SeisanhinShunyu.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt32SeisanhinShunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt32SeisanhinShunyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txt32SeisanhinShunyu.Location = New System.Drawing.Point(683, 247)
        Me.txt32SeisanhinShunyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt32SeisanhinShunyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt32SeisanhinShunyu.Name = "txt32SeisanhinShunyu"
        Me.txt32SeisanhinShunyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txt32SeisanhinShunyu.Size = New System.Drawing.Size(136, 20)
        Me.txt32SeisanhinShunyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txt32SeisanhinShunyu.TabIndex = 40
        Me.txt32SeisanhinShunyu.Value = Nothing
        '
        'txt31KobutsuSanteiShotoku
        '
        Me.txt31KobutsuSanteiShotoku.BackColor = System.Drawing.Color.White
    End Sub

End Class
