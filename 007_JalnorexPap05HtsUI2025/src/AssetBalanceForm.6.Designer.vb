Imports System.ComponentModel
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtSashiki
        '
        Me.txtSashiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashiki.Size = New System.Drawing.Size(109, 21)
        Me.txtSashiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashiki.TabIndex = 2334
        Me.txtSashiki.TabStop = False
        Me.txtSashiki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSashiki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashiki.Value = Nothing
        '
        'txtTokiSonkiFusannyuGaku
        '
        Me.txtTokiSonkiFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSonkiFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkiFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiSonkiFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSonkiFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiSonkiFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkiFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiSonkiFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiSonkiFusannyuGaku.Location = New System.Drawing.Point(694, 898)
        Me.txtTokiSonkiFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkiFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkiFusannyuGaku.Name = "txtTokiSonkiFusannyuGaku"
        Me.txtTokiSonkiFusannyuGaku.ReadOnly = True
        Me.txtTokiSonkiFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkiFusannyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiSonkiFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkiFusannyuGaku.TabIndex = 2333
        Me.txtTokiSonkiFusannyuGaku.TabStop = False
        Me.txtTokiSonkiFusannyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiSonkiFusannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiSonkiFusannyuGaku.Value = Nothing
        '
        'txtTokiEkikinFusannyuGaku
        '
        Me.txtTokiEkikinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiEkikinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiEkikinFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiEkikinFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiEkikinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiEkikinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiEkikinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiEkikinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiEkikinFusannyuGaku.Location = New System.Drawing.Point(694, 956)
        Me.txtTokiEkikinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiEkikinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiEkikinFusannyuGaku.Name = "txtTokiEkikinFusannyuGaku"
        Me.txtTokiEkikinFusannyuGaku.ReadOnly = True
        Me.txtTokiEkikinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiEkikinFusannyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiEkikinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiEkikinFusannyuGaku.TabIndex = 2332
        Me.txtTokiEkikinFusannyuGaku.TabStop = False
        Me.txtTokiEkikinFusannyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiEkikinFusannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiEkikinFusannyuGaku.Value = Nothing
        '
        'txtKimatsuZaisanzangaku
        '
        Me.txtKimatsuZaisanzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuZaisanzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuZaisanzangaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtKimatsuZaisanzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuZaisanzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuZaisanzangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuZaisanzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtKimatsuZaisanzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuZaisanzangaku.Location = New System.Drawing.Point(694, 1016)
        Me.txtKimatsuZaisanzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuZaisanzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuZaisanzangaku.Name = "txtKimatsuZaisanzangaku"
        Me.txtKimatsuZaisanzangaku.ReadOnly = True
        Me.txtKimatsuZaisanzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKimatsuZaisanzangaku.Size = New System.Drawing.Size(109, 21)
        Me.txtKimatsuZaisanzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuZaisanzangaku.TabIndex = 2331
        Me.txtKimatsuZaisanzangaku.TabStop = False
        Me.txtKimatsuZaisanzangaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuZaisanzangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuZaisanzangaku.Value = Nothing
        '
        'txtEkikiFusannyuGaku
        '
        Me.txtEkikiFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEkikiFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtEkikiFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikiFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEkikiFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEkikiFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikiFusannyuGaku.Location = New System.Drawing.Point(694, 670)
        Me.txtEkikiFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEkikiFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEkikiFusannyuGaku.Name = "txtEkikiFusannyuGaku"
        Me.txtEkikiFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtEkikiFusannyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtEkikiFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEkikiFusannyuGaku.TabIndex = 19
        Me.txtEkikiFusannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEkikiFusannyuGaku.Value = Nothing
        '
        'txtTokiKasanGaku
        '
        Me.txtTokiKasanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKasanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiKasanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKasanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKasanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKasanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKasanGaku.Location = New System.Drawing.Point(694, 726)
        Me.txtTokiKasanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKasanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKasanGaku.Name = "txtTokiKasanGaku"
        Me.txtTokiKasanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKasanGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiKasanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKasanGaku.TabIndex = 20
        Me.txtTokiKasanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiKasanGaku.Value = Nothing
        '
        'txtTokiJisshiJigyoShunyuGaku
        '
        Me.txtTokiJisshiJigyoShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiJisshiJigyoShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiJisshiJigyoShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiJisshiJigyoShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiJisshiJigyoShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiJisshiJigyoShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiJisshiJigyoShunyuGaku.Location = New System.Drawing.Point(694, 614)
        Me.txtTokiJisshiJigyoShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiJisshiJigyoShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiJisshiJigyoShunyuGaku.Name = "txtTokiJisshiJigyoShunyuGaku"
        Me.txtTokiJisshiJigyoShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiJisshiJigyoShunyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiJisshiJigyoShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiJisshiJigyoShunyuGaku.TabIndex = 18
        Me.txtTokiJisshiJigyoShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiJisshiJigyoShunyuGaku.Value = Nothing
        '
        'txtTokiMokutekiShishutsuGaku
        '
        Me.txtTokiMokutekiShishutsuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiMokutekiShishutsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiMokutekiShishutsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiMokutekiShishutsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiMokutekiShishutsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiMokutekiShishutsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiMokutekiShishutsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtTokiMokutekiShishutsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiMokutekiShishutsuGaku.Location = New System.Drawing.Point(694, 554)
        Me.txtTokiMokutekiShishutsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiMokutekiShishutsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiMokutekiShishutsuGaku.Name = "txtTokiMokutekiShishutsuGaku"
        Me.txtTokiMokutekiShishutsuGaku.ReadOnly = True
        Me.txtTokiMokutekiShishutsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiMokutekiShishutsuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiMokutekiShishutsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiMokutekiShishutsuGaku.TabIndex = 2326
        Me.txtTokiMokutekiShishutsuGaku.TabStop = False
        Me.txtTokiMokutekiShishutsuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiMokutekiShishutsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiMokutekiShishutsuGaku.Value = Nothing
        '
        'txtSonkiFusannyuGaku
        '
        Me.txtSonkiFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkiFusannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtSonkiFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkiFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkiFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkiFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkiFusannyuGaku.Location = New System.Drawing.Point(694, 436)
        Me.txtSonkiFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkiFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkiFusannyuGaku.Name = "txtSonkiFusannyuGaku"
        Me.txtSonkiFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtSonkiFusannyuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtSonkiFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkiFusannyuGaku.TabIndex = 16
        Me.txtSonkiFusannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSonkiFusannyuGaku.Value = Nothing
        '
        'txtTokiYoninGaku
        '
        Me.txtTokiYoninGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiYoninGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiYoninGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiYoninGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYoninGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiYoninGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiYoninGaku.Location = New System.Drawing.Point(694, 496)
        Me.txtTokiYoninGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiYoninGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiYoninGaku.Name = "txtTokiYoninGaku"
        Me.txtTokiYoninGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiYoninGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiYoninGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYoninGaku.TabIndex = 17
        Me.txtTokiYoninGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiYoninGaku.Value = Nothing
        '
        'txtTokiShishutsuGaku
        '
        Me.txtTokiShishutsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShishutsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiShishutsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShishutsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShishutsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShishutsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShishutsuGaku.Location = New System.Drawing.Point(694, 380)
        Me.txtTokiShishutsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShishutsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShishutsuGaku.Name = "txtTokiShishutsuGaku"
        Me.txtTokiShishutsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiShishutsuGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtTokiShishutsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShishutsuGaku.TabIndex = 15
        Me.txtTokiShishutsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiShishutsuGaku.Value = Nothing
        '
        'txtZaisanzangaku
        '
        Me.txtZaisanzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZaisanzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZaisanzangaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtZaisanzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZaisanzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZaisanzangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZaisanzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtZaisanzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtZaisanzangaku.Location = New System.Drawing.Point(274, 802)
        Me.txtZaisanzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZaisanzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZaisanzangaku.Name = "txtZaisanzangaku"
        Me.txtZaisanzangaku.ReadOnly = True
        Me.txtZaisanzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtZaisanzangaku.Size = New System.Drawing.Size(109, 21)
        Me.txtZaisanzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZaisanzangaku.TabIndex = 2322
        Me.txtZaisanzangaku.TabStop = False
        Me.txtZaisanzangaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZaisanzangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZaisanzangaku.Value = Nothing
        '
        'txtBokaJunshisanGaku
        '
        Me.txtBokaJunshisanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaJunshisanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBokaJunshisanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtBokaJunshisanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaJunshisanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaJunshisanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaJunshisanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtBokaJunshisanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaJunshisanGaku.Location = New System.Drawing.Point(274, 858)
        Me.txtBokaJunshisanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBokaJunshisanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBokaJunshisanGaku.Name = "txtBokaJunshisanGaku"
        Me.txtBokaJunshisanGaku.ReadOnly = True
        Me.txtBokaJunshisanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtBokaJunshisanGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtBokaJunshisanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaJunshisanGaku.TabIndex = 2321
        Me.txtBokaJunshisanGaku.TabStop = False
        Me.txtBokaJunshisanGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtBokaJunshisanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBokaJunshisanGaku.Value = Nothing
        '
        'txtToshoTyoseiZaisanzangaku
        '
        Me.txtToshoTyoseiZaisanzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoTyoseiZaisanzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToshoTyoseiZaisanzangaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtToshoTyoseiZaisanzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToshoTyoseiZaisanzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoTyoseiZaisanzangaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoTyoseiZaisanzangaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtToshoTyoseiZaisanzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtToshoTyoseiZaisanzangaku.Location = New System.Drawing.Point(274, 910)
        Me.txtToshoTyoseiZaisanzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToshoTyoseiZaisanzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToshoTyoseiZaisanzangaku.Name = "txtToshoTyoseiZaisanzangaku"
        Me.txtToshoTyoseiZaisanzangaku.ReadOnly = True
        Me.txtToshoTyoseiZaisanzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtToshoTyoseiZaisanzangaku.Size = New System.Drawing.Size(109, 21)
        Me.txtToshoTyoseiZaisanzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToshoTyoseiZaisanzangaku.TabIndex = 2320
        Me.txtToshoTyoseiZaisanzangaku.TabStop = False
        Me.txtToshoTyoseiZaisanzangaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToshoTyoseiZaisanzangaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToshoTyoseiZaisanzangaku.Value = Nothing
        '
        'txtRuisekiEkikinSanyuGau2
        '
        Me.txtRuisekiEkikinSanyuGau2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRuisekiEkikinSanyuGau2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRuisekiEkikinSanyuGau2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtRuisekiEkikinSanyuGau2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRuisekiEkikinSanyuGau2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRuisekiEkikinSanyuGau2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiEkikinSanyuGau2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtRuisekiEkikinSanyuGau2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRuisekiEkikinSanyuGau2.Location = New System.Drawing.Point(274, 964)
        Me.txtRuisekiEkikinSanyuGau2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRuisekiEkikinSanyuGau2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRuisekiEkikinSanyuGau2.Name = "txtRuisekiEkikinSanyuGau2"
        Me.txtRuisekiEkikinSanyuGau2.ReadOnly = True
        Me.txtRuisekiEkikinSanyuGau2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtRuisekiEkikinSanyuGau2.Size = New System.Drawing.Size(109, 21)
    End Sub

End Class
