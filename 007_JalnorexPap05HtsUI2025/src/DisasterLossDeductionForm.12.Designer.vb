Imports Jalnorex.Pap05.Hts.UI2025
Imports Jalnorex.Pap05.Framework.Library
Imports GrapeCity.Win.MultiRow
Imports GrapeCity.Win.BaseGrid

Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB07x01

    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtSaigaiSonshitsuSoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSoTotal.Location = New System.Drawing.Point(681, 1023)
        Me.txtSaigaiSonshitsuSoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiSonshitsuSoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiSonshitsuSoTotal.Name = "txtSaigaiSonshitsuSoTotal"
        Me.txtSaigaiSonshitsuSoTotal.ReadOnly = True
        Me.txtSaigaiSonshitsuSoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaigaiSonshitsuSoTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSaigaiSonshitsuSoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSoTotal.TabIndex = 29
        Me.txtSaigaiSonshitsuSoTotal.TabStop = False
        Me.txtSaigaiSonshitsuSoTotal.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSaigaiSonshitsuSoTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSaigaiSonshitsuSoTotal.Value = Nothing
        '
        'txtSaigaiSonshitsuSubTotalKoteiGaku
        '
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Location = New System.Drawing.Point(512, 1023)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Name = "txtSaigaiSonshitsuSubTotalKoteiGaku"
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.ReadOnly = True
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.TabIndex = 28
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.TabStop = False
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSaigaiSonshitsuSubTotalKoteiGaku.Value = Nothing
        '
        'txtSaigaiSonshitsuSubTotalTanaoroshiGaku
        '
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Location = New System.Drawing.Point(344, 1023)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Name = "txtSaigaiSonshitsuSubTotalTanaoroshiGaku"
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.ReadOnly = True
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.TabIndex = 27
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.TabStop = False
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSaigaiSonshitsuSubTotalTanaoroshiGaku.Value = Nothing
        '
        'txtKaifukuTotal
        '
        Me.txtKaifukuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaifukuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaifukuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKaifukuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaifukuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaifukuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKaifukuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaifukuTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaifukuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaifukuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKaifukuTotal.Location = New System.Drawing.Point(681, 943)
        Me.txtKaifukuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaifukuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaifukuTotal.Name = "txtKaifukuTotal"
        Me.txtKaifukuTotal.ReadOnly = True
        Me.txtKaifukuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaifukuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKaifukuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaifukuTotal.TabIndex = 23
        Me.txtKaifukuTotal.TabStop = False
        Me.txtKaifukuTotal.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKaifukuTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKaifukuTotal.Value = Nothing
        '
        'txtMesshitsuTotal
        '
        Me.txtMesshitsuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMesshitsuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMesshitsuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtMesshitsuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMesshitsuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMesshitsuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtMesshitsuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtMesshitsuTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMesshitsuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtMesshitsuTotal.Location = New System.Drawing.Point(681, 905)
        Me.txtMesshitsuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMesshitsuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMesshitsuTotal.Name = "txtMesshitsuTotal"
        Me.txtMesshitsuTotal.ReadOnly = True
        Me.txtMesshitsuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMesshitsuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtMesshitsuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuTotal.TabIndex = 20
        Me.txtMesshitsuTotal.TabStop = False
        Me.txtMesshitsuTotal.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtMesshitsuTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtMesshitsuTotal.Value = Nothing
        '
        'txtTokiKessonTotal
        '
        Me.txtTokiKessonTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKessonTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKessonTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKessonTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKessonTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKessonTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonTotal.Location = New System.Drawing.Point(681, 865)
        Me.txtTokiKessonTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKessonTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKessonTotal.Name = "txtTokiKessonTotal"
        Me.txtTokiKessonTotal.ReadOnly = True
        Me.txtTokiKessonTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKessonTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKessonTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonTotal.TabIndex = 17
        Me.txtTokiKessonTotal.TabStop = False
        Me.txtTokiKessonTotal.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiKessonTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKessonTotal.Value = Nothing
        '
        'txtSashihikiTanaoroshiGaku
        '
        Me.txtSashihikiTanaoroshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTanaoroshiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtSashihikiTanaoroshiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTanaoroshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTanaoroshiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTanaoroshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTanaoroshiGaku.Location = New System.Drawing.Point(344, 1103)
        Me.txtSashihikiTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTanaoroshiGaku.Name = "txtSashihikiTanaoroshiGaku"
        Me.txtSashihikiTanaoroshiGaku.ReadOnly = True
        Me.txtSashihikiTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTanaoroshiGaku.TabIndex = 33
        Me.txtSashihikiTanaoroshiGaku.TabStop = False
        Me.txtSashihikiTanaoroshiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtSashihikiTanaoroshiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtSashihikiTanaoroshiGaku.Value = Nothing
        '
        'txtHokenTanaoroshiGaku
        '
        Me.txtHokenTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenTanaoroshiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHokenTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHokenTanaoroshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenTanaoroshiGaku.Location = New System.Drawing.Point(344, 1063)
        Me.txtHokenTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenTanaoroshiGaku.Name = "txtHokenTanaoroshiGaku"
        Me.txtHokenTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHokenTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHokenTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHokenTanaoroshiGaku.TabIndex = 30
        Me.txtHokenTanaoroshiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHokenTanaoroshiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHokenTanaoroshiGaku.Value = Nothing
        '
        'txtHokenKoteiGaku
        '
        Me.txtHokenKoteiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenKoteiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHokenKoteiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenKoteiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKoteiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenKoteiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHokenKoteiGaku.Location = New System.Drawing.Point(512, 1063)
        Me.txtHokenKoteiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenKoteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenKoteiGaku.Name = "txtHokenKoteiGaku"
        Me.txtHokenKoteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHokenKoteiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHokenKoteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKoteiGaku.TabIndex = 31
        Me.txtHokenKoteiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHokenKoteiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHokenKoteiGaku.Value = Nothing
        '
        'txtSaigaiShuruiName
        '
        Me.txtSaigaiShuruiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSaigaiShuruiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiShuruiName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSaigaiShuruiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSaigaiShuruiName.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtSaigaiShuruiName.IsScaleChanging = False
        Me.txtSaigaiShuruiName.Location = New System.Drawing.Point(331, 775)
        Me.txtSaigaiShuruiName.MaxLength = 16
        Me.txtSaigaiShuruiName.Name = "txtSaigaiShuruiName"
        Me.txtSaigaiShuruiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtSaigaiShuruiName.Size = New System.Drawing.Size(150, 21)
        Me.txtSaigaiShuruiName.TabIndex = 15
        Me.txtSaigaiShuruiName.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'lblSaigaiShisan3
        '
        appearance269.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisan3.Appearance = appearance269
        Me.lblSaigaiShisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisan3.JustifyFull = True
        Me.lblSaigaiShisan3.Location = New System.Drawing.Point(737, 812)
        Me.lblSaigaiShisan3.Name = "lblSaigaiShisan3"
        Me.lblSaigaiShisan3.Size = New System.Drawing.Size(24, 16)
        Me.lblSaigaiShisan3.TabIndex = 64
        Me.lblSaigaiShisan3.Text = "計"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(657, 765)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 528)
        Me.JalnorexLine16.TabIndex = 125
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(321, 765)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 528)
        Me.JalnorexLine19.TabIndex = 121
        Me.JalnorexLine19.TabStop = False
        '
        'txtYokukiKurikoshiSoTotal
        '
        Me.txtYokukiKurikoshiSoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiSoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiSoTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtYokukiKurikoshiSoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiSoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiSoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiSoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiKurikoshiSoTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiSoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiKurikoshiSoTotal.Location = New System.Drawing.Point(680, 695)
        Me.txtYokukiKurikoshiSoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiSoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiSoTotal.Name = "txtYokukiKurikoshiSoTotal"
        Me.txtYokukiKurikoshiSoTotal.ReadOnly = True
        Me.txtYokukiKurikoshiSoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiSoTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtYokukiKurikoshiSoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSoTotal.TabIndex = 14
        Me.txtYokukiKurikoshiSoTotal.TabStop = False
        Me.txtYokukiKurikoshiSoTotal.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtYokukiKurikoshiSoTotal.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtYokukiKurikoshiSoTotal.Value = Nothing
        '
        'txtTokiAoiroYokukiKojoGaku
        '
        Me.txtTokiAoiroYokukiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiAoiroYokukiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiAoiroYokukiKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiAoiroYokukiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiAoiroYokukiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiAoiroYokukiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiAoiroYokukiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiAoiroYokukiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiAoiroYokukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiAoiroYokukiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiAoiroYokukiKojoGaku.Location = New System.Drawing.Point(680, 615)
        Me.txtTokiAoiroYokukiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiAoiroYokukiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiAoiroYokukiKojoGaku.Name = "txtTokiAoiroYokukiKojoGaku"
        Me.txtTokiAoiroYokukiKojoGaku.ReadOnly = True
        Me.txtTokiAoiroYokukiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiAoiroYokukiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiAoiroYokukiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiAoiroYokukiKojoGaku.TabIndex = 10
        Me.txtTokiAoiroYokukiKojoGaku.TabStop = False
        Me.txtTokiAoiroYokukiKojoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiAoiroYokukiKojoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiAoiroYokukiKojoGaku.Value = Nothing
        '
        'txtTokiKessonGaku
        '
        Me.txtTokiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKessonGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKessonGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKessonGaku.Location = New System.Drawing.Point(344, 575)
        Me.txtTokiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKessonGaku.Name = "txtTokiKessonGaku"
        Me.txtTokiKessonGaku.ReadOnly = True
        Me.txtTokiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKessonGaku.TabIndex = 7
        Me.txtTokiKessonGaku.TabStop = False
        Me.txtTokiKessonGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiKessonGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiKessonGaku.Value = Nothing
        '
        'txtTokiKojoGakuTotal
        '
        Me.txtTokiKojoGakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoGakuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiKojoGakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoGakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoGakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoGakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoGakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
    End Sub
End Class
End Namespace
