Partial Public Class frmHtsB03x01f
    Inherits frmHtsTreePageBase

    'メモ: フォームの修正には、Windows フォーム デザイナーを使用します。  
    'コード エディターを使って修正しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim lblShotokuTankoKojoGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuTankoKojoGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuShuyoKojoGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuShuyoKojoGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuRyuhoSonkinSannyuGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuBeefKojoGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuRyuhoSonkinSannyuGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuBeefKojoGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuRyuhoEkikinSannyuGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuSubTotal1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRyuhoKojoGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblRyuhoKojoGaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsumitateKeisan_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsumitateKijunGaku3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuForeignEkikinFusannyuGaku5_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuHaitoEkikinFusannyuGaku4_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuSubTotal2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuRyuhoEkikinSannyuGaku2_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblShotokuTotal3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblTsumitateKimatsu3_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShotokuTankoKojoGaku
        '
        Me.txtShotokuTankoKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuTankoKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuTankoKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTankoKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuTankoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuTankoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTankoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuTankoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuTankoKojoGaku.Location = New System.Drawing.Point(676, 111)
        Me.txtShotokuTankoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuTankoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuTankoKojoGaku.Name = "txtShotokuTankoKojoGaku"
        Me.txtShotokuTankoKojoGaku.ReadOnly = True
        Me.txtShotokuTankoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuTankoKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuTankoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTankoKojoGaku.TabIndex = 19
        Me.txtShotokuTankoKojoGaku.TabStop = False
        Me.txtShotokuTankoKojoGaku.Value = Nothing
        '
        'lblShotokuTankoKojoGaku1
        '
        lblShotokuTankoKojoGaku1_Appearance.TextHAlignAsString = "Center"
        lblShotokuTankoKojoGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuTankoKojoGaku1.Appearance = lblShotokuTankoKojoGaku1_Appearance
        Me.lblShotokuTankoKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTankoKojoGaku1.JustifyFull = True
        Me.lblShotokuTankoKojoGaku1.JustifyPaddingLeft = 5
        Me.lblShotokuTankoKojoGaku1.JustifyPaddingRight = 5
        Me.lblShotokuTankoKojoGaku1.Location = New System.Drawing.Point(416, 105)
        Me.lblShotokuTankoKojoGaku1.Name = "lblShotokuTankoKojoGaku1"
        Me.lblShotokuTankoKojoGaku1.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuTankoKojoGaku1.TabIndex = 535
        Me.lblShotokuTankoKojoGaku1.Text = "新鉱床探鉱費又は"
        '
        'lblShotokuTankoKojoGaku2
        '
        lblShotokuTankoKojoGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuTankoKojoGaku2.Appearance = lblShotokuTankoKojoGaku2_Appearance
        Me.lblShotokuTankoKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTankoKojoGaku2.JustifyFull = True
        Me.lblShotokuTankoKojoGaku2.JustifyPaddingLeft = 5
        Me.lblShotokuTankoKojoGaku2.JustifyPaddingRight = 5
        Me.lblShotokuTankoKojoGaku2.Location = New System.Drawing.Point(416, 124)
        Me.lblShotokuTankoKojoGaku2.Name = "lblShotokuTankoKojoGaku2"
        Me.lblShotokuTankoKojoGaku2.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuTankoKojoGaku2.TabIndex = 532
        Me.lblShotokuTankoKojoGaku2.Text = "海外新鉱床探鉱費の特別控除額"
        '
        'lblShotokuShuyoKojoGaku2
        '
        lblShotokuShuyoKojoGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuShuyoKojoGaku2.Appearance = lblShotokuShuyoKojoGaku2_Appearance
        Me.lblShotokuShuyoKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShuyoKojoGaku2.JustifyFull = True
        Me.lblShotokuShuyoKojoGaku2.JustifyPaddingLeft = 5
        Me.lblShotokuShuyoKojoGaku2.JustifyPaddingRight = 5
        Me.lblShotokuShuyoKojoGaku2.Location = New System.Drawing.Point(416, 418)
        Me.lblShotokuShuyoKojoGaku2.Name = "lblShotokuShuyoKojoGaku2"
        Me.lblShotokuShuyoKojoGaku2.Size = New System.Drawing.Size(233, 16)
        Me.lblShotokuShuyoKojoGaku2.TabIndex = 527
        Me.lblShotokuShuyoKojoGaku2.Text = "(別表十(六)｢22｣+｢37｣+｢42｣+｢47｣+｢52｣)"
        '
        'lblShotokuShuyoKojoGaku1
        '
        lblShotokuShuyoKojoGaku1_Appearance.TextHAlignAsString = "Center"
        lblShotokuShuyoKojoGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuShuyoKojoGaku1.Appearance = lblShotokuShuyoKojoGaku1_Appearance
        Me.lblShotokuShuyoKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuShuyoKojoGaku1.JustifyFull = True
        Me.lblShotokuShuyoKojoGaku1.JustifyPaddingLeft = 5
        Me.lblShotokuShuyoKojoGaku1.JustifyPaddingRight = 5
        Me.lblShotokuShuyoKojoGaku1.Location = New System.Drawing.Point(416, 394)
        Me.lblShotokuShuyoKojoGaku1.Name = "lblShotokuShuyoKojoGaku1"
        Me.lblShotokuShuyoKojoGaku1.Size = New System.Drawing.Size(233, 24)
        Me.lblShotokuShuyoKojoGaku1.TabIndex = 526
        Me.lblShotokuShuyoKojoGaku1.Text = "収用等の場合等の所得の特別控除額"
        '
        'txtShotokuShuyoKojoGaku
        '
        Me.txtShotokuShuyoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuShuyoKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuShuyoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuShuyoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuShuyoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuShuyoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuShuyoKojoGaku.Location = New System.Drawing.Point(676, 404)
        Me.txtShotokuShuyoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuShuyoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuShuyoKojoGaku.Name = "txtShotokuShuyoKojoGaku"
        Me.txtShotokuShuyoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuShuyoKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuShuyoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuShuyoKojoGaku.TabIndex = 11
        Me.txtShotokuShuyoKojoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShotokuShuyoKojoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuShuyoKojoGaku.Value = Nothing
        '
        'lblShotokuRyuhoSonkinSannyuGaku2
        '
        lblShotokuRyuhoSonkinSannyuGaku2_Appearance.TextHAlignAsString = "Center"
        lblShotokuRyuhoSonkinSannyuGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Appearance = lblShotokuRyuhoSonkinSannyuGaku2_Appearance
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Location = New System.Drawing.Point(416, 636)
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Name = "lblShotokuRyuhoSonkinSannyuGaku2"
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Size = New System.Drawing.Size(233, 20)
        Me.lblShotokuRyuhoSonkinSannyuGaku2.TabIndex = 519
        Me.lblShotokuRyuhoSonkinSannyuGaku2.Text = "(別表十七(二の三)｢10｣)"
        '
        'lblShotokuBeefKojoGaku2
        '
        lblShotokuBeefKojoGaku2_Appearance.TextHAlignAsString = "Center"
        lblShotokuBeefKojoGaku2_Appearance.TextVAlignAsString = "Top"
        Me.lblShotokuBeefKojoGaku2.Appearance = lblShotokuBeefKojoGaku2_Appearance
        Me.lblShotokuBeefKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuBeefKojoGaku2.Location = New System.Drawing.Point(416, 591)
        Me.lblShotokuBeefKojoGaku2.Name = "lblShotokuBeefKojoGaku2"
        Me.lblShotokuBeefKojoGaku2.Size = New System.Drawing.Size(233, 17)
        Me.lblShotokuBeefKojoGaku2.TabIndex = 521
        Me.lblShotokuBeefKojoGaku2.Text = "(別表十(八)｢22｣)"
        '
        'txtShotokuRyuhoSonkinSannyuGaku
        '
        Me.txtShotokuRyuhoSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuRyuhoSonkinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuRyuhoSonkinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuRyuhoSonkinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuRyuhoSonkinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuRyuhoSonkinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuRyuhoSonkinSannyuGaku.Location = New System.Drawing.Point(676, 625)
        Me.txtShotokuRyuhoSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuRyuhoSonkinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuRyuhoSonkinSannyuGaku.Name = "txtShotokuRyuhoSonkinSannyuGaku"
        Me.txtShotokuRyuhoSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuRyuhoSonkinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuRyuhoSonkinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuRyuhoSonkinSannyuGaku.TabIndex = 15
        Me.txtShotokuRyuhoSonkinSannyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShotokuRyuhoSonkinSannyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuRyuhoSonkinSannyuGaku.Value = Nothing
        '
        'lblShotokuRyuhoSonkinSannyuGaku1
        '
        lblShotokuRyuhoSonkinSannyuGaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Appearance = lblShotokuRyuhoSonkinSannyuGaku1_Appearance
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuRyuhoSonkinSannyuGaku1.JustifyFull = True
        Me.lblShotokuRyuhoSonkinSannyuGaku1.JustifyPaddingLeft = 5
        Me.lblShotokuRyuhoSonkinSannyuGaku1.JustifyPaddingRight = 5
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Location = New System.Drawing.Point(416, 614)
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Name = "lblShotokuRyuhoSonkinSannyuGaku1"
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Size = New System.Drawing.Size(233, 24)
        Me.lblShotokuRyuhoSonkinSannyuGaku1.TabIndex = 518
        Me.lblShotokuRyuhoSonkinSannyuGaku1.Text = "超過利子額の損金算入額"
        '
        'lblShotokuBeefKojoGaku1
        '
        lblShotokuBeefKojoGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuBeefKojoGaku1.Appearance = lblShotokuBeefKojoGaku1_Appearance
        Me.lblShotokuBeefKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuBeefKojoGaku1.JustifyFull = True
        Me.lblShotokuBeefKojoGaku1.JustifyPaddingLeft = 5
        Me.lblShotokuBeefKojoGaku1.JustifyPaddingRight = 5
        Me.lblShotokuBeefKojoGaku1.Location = New System.Drawing.Point(416, 567)
        Me.lblShotokuBeefKojoGaku1.Name = "lblShotokuBeefKojoGaku1"
        Me.lblShotokuBeefKojoGaku1.Size = New System.Drawing.Size(233, 24)
        Me.lblShotokuBeefKojoGaku1.TabIndex = 520
        Me.lblShotokuBeefKojoGaku1.Text = "肉用牛の売却に係る所得の特別控除額"
        '
        'txtShotokuRyuhoEkikinSannyuGaku
        '
        Me.txtShotokuRyuhoEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuRyuhoEkikinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuRyuhoEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuRyuhoEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuRyuhoEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuRyuhoEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuRyuhoEkikinSannyuGaku.Location = New System.Drawing.Point(676, 669)
        Me.txtShotokuRyuhoEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuRyuhoEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuRyuhoEkikinSannyuGaku.Name = "txtShotokuRyuhoEkikinSannyuGaku"
        Me.txtShotokuRyuhoEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuRyuhoEkikinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuRyuhoEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuRyuhoEkikinSannyuGaku.TabIndex = 16
        Me.txtShotokuRyuhoEkikinSannyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtShotokuRyuhoEkikinSannyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtShotokuRyuhoEkikinSannyuGaku.Value = Nothing
        '
        'lblShotokuRyuhoEkikinSannyuGaku1
        '
        lblShotokuRyuhoEkikinSannyuGaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Appearance = lblShotokuRyuhoEkikinSannyuGaku1_Appearance
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuRyuhoEkikinSannyuGaku1.JustifyFull = True
        Me.lblShotokuRyuhoEkikinSannyuGaku1.JustifyPaddingLeft = 5
        Me.lblShotokuRyuhoEkikinSannyuGaku1.JustifyPaddingRight = 5
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Location = New System.Drawing.Point(416, 662)
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Name = "lblShotokuRyuhoEkikinSannyuGaku1"
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Size = New System.Drawing.Size(233, 35)
        Me.lblShotokuRyuhoEkikinSannyuGaku1.TabIndex = 511
        Me.lblShotokuRyuhoEkikinSannyuGaku1.Text = "課税対象金額等の益金算入額"
        '
        'txtShotokuSubTotal
        '
        Me.txtShotokuSubTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuSubTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuSubTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuSubTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuSubTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuSubTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuSubTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuSubTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSubTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuSubTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuSubTotal.Location = New System.Drawing.Point(676, 708)
        Me.txtShotokuSubTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuSubTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuSubTotal.Name = "txtShotokuSubTotal"
        Me.txtShotokuSubTotal.ReadOnly = True
        Me.txtShotokuSubTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuSubTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuSubTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuSubTotal.TabIndex = 28
        Me.txtShotokuSubTotal.TabStop = False
        Me.txtShotokuSubTotal.Value = Nothing
        '
        'lblShotokuSubTotal1
        '
        lblShotokuSubTotal1_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuSubTotal1.Appearance = lblShotokuSubTotal1_Appearance
        Me.lblShotokuSubTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSubTotal1.JustifyFull = True
        Me.lblShotokuSubTotal1.JustifyPaddingLeft = 5
        Me.lblShotokuSubTotal1.JustifyPaddingRight = 5
        Me.lblShotokuSubTotal1.Location = New System.Drawing.Point(416, 702)
        Me.lblShotokuSubTotal1.Name = "lblShotokuSubTotal1"
        Me.lblShotokuSubTotal1.Size = New System.Drawing.Size(233, 32)
        Me.lblShotokuSubTotal1.TabIndex = 507
        Me.lblShotokuSubTotal1.Text = "所得等の金額"
        '
        'txtShotokuKijunGaku
        '
        Me.txtShotokuKijunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKijunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKijunGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuKijunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKijunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKijunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKijunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKijunGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKijunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKijunGaku.Location = New System.Drawing.Point(676, 751)
        Me.txtShotokuKijunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKijunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKijunGaku.Name = "txtShotokuKijunGaku"
        Me.txtShotokuKijunGaku.ReadOnly = True
        Me.txtShotokuKijunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKijunGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShotokuKijunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKijunGaku.TabIndex = 30
        Me.txtShotokuKijunGaku.TabStop = False
        Me.txtShotokuKijunGaku.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Both
        Me.JalnorexLine18.Location = New System.Drawing.Point(42, 160)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(352, 1)
        Me.JalnorexLine18.TabIndex = 446
        Me.JalnorexLine18.TabStop = False
        '
        'txtRyuhoKojoGaku
        '
        Me.txtRyuhoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRyuhoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRyuhoKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRyuhoKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRyuhoKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRyuhoKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRyuhoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRyuhoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyuhoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRyuhoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRyuhoKojoGaku.Location = New System.Drawing.Point(676, 800)
        Me.txtRyuhoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRyuhoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRyuhoKojoGaku.Name = "txtRyuhoKojoGaku"
        Me.txtRyuhoKojoGaku.ReadOnly = True
        Me.txtRyuhoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRyuhoKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtRyuhoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRyuhoKojoGaku.TabIndex = 31
        Me.txtRyuhoKojoGaku.TabStop = False
        Me.txtRyuhoKojoGaku.Value = Nothing
        '
        'lblRyuhoKojoGaku2
        '
        lblRyuhoKojoGaku2_Appearance.TextHAlignAsString = "Center"
        lblRyuhoKojoGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblRyuhoKojoGaku2.Appearance = lblRyuhoKojoGaku2_Appearance
        Me.lblRyuhoKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyuhoKojoGaku2.JustifyFull = True
        Me.lblRyuhoKojoGaku2.JustifyPaddingLeft = 15
        Me.lblRyuhoKojoGaku2.JustifyPaddingRight = 15
        Me.lblRyuhoKojoGaku2.Location = New System.Drawing.Point(396, 811)
        Me.lblRyuhoKojoGaku2.Name = "lblRyuhoKojoGaku2"
        Me.lblRyuhoKojoGaku2.Size = New System.Drawing.Size(252, 20)
        Me.lblRyuhoKojoGaku2.TabIndex = 483
        Me.lblRyuhoKojoGaku2.Text = "((7)､(8)又は(33)のいずれか多い金額)"
        '
        'lblRyuhoKojoGaku1
        '
        lblRyuhoKojoGaku1_Appearance.TextHAlignAsString = "Center"
        lblRyuhoKojoGaku1_Appearance.TextVAlignAsString = "Bottom"
        Me.lblRyuhoKojoGaku1.Appearance = lblRyuhoKojoGaku1_Appearance
        Me.lblRyuhoKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyuhoKojoGaku1.JustifyFull = True
        Me.lblRyuhoKojoGaku1.JustifyPaddingLeft = 5
        Me.lblRyuhoKojoGaku1.JustifyPaddingRight = 5
        Me.lblRyuhoKojoGaku1.Location = New System.Drawing.Point(396, 787)
        Me.lblRyuhoKojoGaku1.Name = "lblRyuhoKojoGaku1"
        Me.lblRyuhoKojoGaku1.Size = New System.Drawing.Size(252, 24)
        Me.lblRyuhoKojoGaku1.TabIndex = 482
        Me.lblRyuhoKojoGaku1.Text = "留保控除額"
        '
        'lblTsumitateKeisan
        '
        lblTsumitateKeisan_Appearance.TextHAlignAsString = "Center"
        lblTsumitateKeisan_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsumitateKeisan.Appearance = lblTsumitateKeisan_Appearance
        Me.lblTsumitateKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKeisan.Location = New System.Drawing.Point(5, 3)
        Me.lblTsumitateKeisan.Name = "lblTsumitateKeisan"
        Me.lblTsumitateKeisan.Size = New System.Drawing.Size(18, 275)
        Me.lblTsumitateKeisan.TabIndex = 155
        Me.lblTsumitateKeisan.Text = "積" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "立" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine37.Location = New System.Drawing.Point(24, 1)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 275)
        Me.JalnorexLine37.TabIndex = 465
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 833)
        Me.JalnorexLine34.TabIndex = 48
        Me.JalnorexLine34.TabStop = False
        '
        'lblTsumitateKijunGaku3
        '
        lblTsumitateKijunGaku3_Appearance.TextHAlignAsString = "Center"
        lblTsumitateKijunGaku3_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsumitateKijunGaku3.Appearance = lblTsumitateKijunGaku3_Appearance
        Me.lblTsumitateKijunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsumitateKijunGaku3.Location = New System.Drawing.Point(225, 247)
        Me.lblTsumitateKijunGaku3.Name = "lblTsumitateKijunGaku3"
        Me.lblTsumitateKijunGaku3.Size = New System.Drawing.Size(18, 22)
        Me.lblTsumitateKijunGaku3.TabIndex = 279
        Me.lblTsumitateKijunGaku3.Text = "7"
        '
        'lblShotokuForeignEkikinFusannyuGaku5
        '
        lblShotokuForeignEkikinFusannyuGaku5_Appearance.TextHAlignAsString = "Center"
        lblShotokuForeignEkikinFusannyuGaku5_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuForeignEkikinFusannyuGaku5.Appearance = lblShotokuForeignEkikinFusannyuGaku5_Appearance
        Me.lblShotokuForeignEkikinFusannyuGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuForeignEkikinFusannyuGaku5.Location = New System.Drawing.Point(225, 513)
        Me.lblShotokuForeignEkikinFusannyuGaku5.Name = "lblShotokuForeignEkikinFusannyuGaku5"
        Me.lblShotokuForeignEkikinFusannyuGaku5.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuForeignEkikinFusannyuGaku5.TabIndex = 66
        Me.lblShotokuForeignEkikinFusannyuGaku5.Text = "12"
        '
        'lblShotokuHaitoEkikinFusannyuGaku4
        '
        lblShotokuHaitoEkikinFusannyuGaku4_Appearance.TextHAlignAsString = "Center"
        lblShotokuHaitoEkikinFusannyuGaku4_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Appearance = lblShotokuHaitoEkikinFusannyuGaku4_Appearance
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Location = New System.Drawing.Point(225, 452)
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Name = "lblShotokuHaitoEkikinFusannyuGaku4"
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuHaitoEkikinFusannyuGaku4.TabIndex = 65
        Me.lblShotokuHaitoEkikinFusannyuGaku4.Text = "11"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Both
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine12.TabIndex = 49
        Me.JalnorexLine12.TabStop = False
        '
        'lblShotokuSubTotal2
        '
        lblShotokuSubTotal2_Appearance.TextHAlignAsString = "Center"
        lblShotokuSubTotal2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuSubTotal2.Appearance = lblShotokuSubTotal2_Appearance
        Me.lblShotokuSubTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuSubTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuSubTotal2.Location = New System.Drawing.Point(650, 708)
        Me.lblShotokuSubTotal2.Name = "lblShotokuSubTotal2"
        Me.lblShotokuSubTotal2.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuSubTotal2.TabIndex = 323
        Me.lblShotokuSubTotal2.Text = "32"
        '
        'lblShotokuRyuhoEkikinSannyuGaku2
        '
        lblShotokuRyuhoEkikinSannyuGaku2_Appearance.TextHAlignAsString = "Center"
        lblShotokuRyuhoEkikinSannyuGaku2_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Appearance = lblShotokuRyuhoEkikinSannyuGaku2_Appearance
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Location = New System.Drawing.Point(650, 669)
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Name = "lblShotokuRyuhoEkikinSannyuGaku2"
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Size = New System.Drawing.Size(19, 22)
        Me.lblShotokuRyuhoEkikinSannyuGaku2.TabIndex = 318
        Me.lblShotokuRyuhoEkikinSannyuGaku2.Text = "31"
        '
        'lblShotokuTotal3
        '
        lblShotokuTotal3_Appearance.TextHAlignAsString = "Center"
        lblShotokuTotal3_Appearance.TextVAlignAsString = "Middle"
        Me.lblShotokuTotal3.Appearance = lblShotokuTotal3_Appearance
        Me.lblShotokuTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuTotal3.Location = New System.Drawing.Point(225, 346)
        Me.lblShotokuTotal3.Name = "lblShotokuTotal3"
        Me.lblShotokuTotal3.Size = New System.Drawing.Size(18, 21)
        Me.lblShotokuTotal3.TabIndex = 289
        Me.lblShotokuTotal3.Text = "9"
        '
        'lblTsumitateKimatsu3
        '
        lblTsumitateKimatsu3_Appearance.TextHAlignAsString = "Center"
        lblTsumitateKimatsu3_Appearance.TextVAlignAsString = "Middle"
        Me.lblTsumitateKimatsu3.Appearance = lblTsumitateKimatsu3_Appearance
    End Sub

End Class
