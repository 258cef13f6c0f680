Imports Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
Imports Jalnorex.Pap05.Framework.UI.JalnorexLabel
Imports Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
Imports Jalnorex.Pap05.Framework.UI.JalnorexResultDateTimeEditor3
Imports Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.Input
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x06f
    Inherits frmHtsTreePageBase

#Region "コントロール初期化"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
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
        '
        'txtChushoTokuteiKeieiKojoJigyonendoFrom1
        '
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Day = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Era = "令和"
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.EraNumber = 5
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.EraSetting = True
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Location = New System.Drawing.Point(262, 304)
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Month = 0
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Name = "txtChushoTokuteiKeieiKojoJigyonendoFrom1"
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.ReadOnlyDay = True
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.ReadOnlyEra = True
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.ReadOnlyMonth = True
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.ReadOnlyYear = True
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Size = New System.Drawing.Size(114, 23)
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.TabIndex = 27
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Value = New Date(CType(0, Long))
        Me.txtChushoTokuteiKeieiKojoJigyonendoFrom1.Year = 0
        '
        'txtChushoTokuteiKeieiKojoChokaKoseigaku1
        '
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Location = New System.Drawing.Point(691, 305)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Name = "txtChushoTokuteiKeieiKojoChokaKoseigaku1"
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.TabIndex = 30
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoChokaKoseigaku1.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2
        '
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Location = New System.Drawing.Point(691, 336)
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Name = "txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2"
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.TabIndex = 34
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoTokiChokaKoseigaku2.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 379)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Name = "txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei"
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TabStop = False
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 379)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Name = "txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei"
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.TabStop = False
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblChushoTokuteiKeieiKojoHakei1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoHakei1.Appearance = Appearance1
        Me.lblChushoTokuteiKeieiKojoHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoHakei1.Location = New System.Drawing.Point(384, 310)
        Me.lblChushoTokuteiKeieiKojoHakei1.Name = "lblChushoTokuteiKeieiKojoHakei1"
        Me.lblChushoTokuteiKeieiKojoHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblChushoTokuteiKeieiKojoHakei1.TabIndex = 0
        Me.lblChushoTokuteiKeieiKojoHakei1.Text = "～"
        '
        'lblChushoTokuteiKeieiKojoHakei2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoHakei2.Appearance = Appearance2
        Me.lblChushoTokuteiKeieiKojoHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoHakei2.Location = New System.Drawing.Point(384, 341)
        Me.lblChushoTokuteiKeieiKojoHakei2.Name = "lblChushoTokuteiKeieiKojoHakei2"
        Me.lblChushoTokuteiKeieiKojoHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblChushoTokuteiKeieiKojoHakei2.TabIndex = 0
        Me.lblChushoTokuteiKeieiKojoHakei2.Text = "～"
        '
        'lblChushoTokuteiKeieiKojoGokei1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojoGokei1.Appearance = Appearance3
        Me.lblChushoTokuteiKeieiKojoGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoGokei1.Location = New System.Drawing.Point(257, 363)
        Me.lblChushoTokuteiKeieiKojoGokei1.Name = "lblChushoTokuteiKeieiKojoGokei1"
        Me.lblChushoTokuteiKeieiKojoGokei1.Size = New System.Drawing.Size(262, 48)
        Me.lblChushoTokuteiKeieiKojoGokei1.TabIndex = 0
        Me.lblChushoTokuteiKeieiKojoGokei1.Text = "計"
        '
        'lblChushoTokuteiKeieiKojo1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblChushoTokuteiKeieiKojo1.Appearance = Appearance4
        Me.lblChushoTokuteiKeieiKojo1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojo1.JustifyFull = True
        Me.lblChushoTokuteiKeieiKojo1.JustifyPaddingLeft = 5
        Me.lblChushoTokuteiKeieiKojo1.JustifyPaddingRight = 5
        Me.lblChushoTokuteiKeieiKojo1.Location = New System.Drawing.Point(6, 335)
        Me.lblChushoTokuteiKeieiKojo1.Name = "lblChushoTokuteiKeieiKojo1"
        Me.lblChushoTokuteiKeieiKojo1.Size = New System.Drawing.Size(244, 22)
        Me.lblChushoTokuteiKeieiKojo1.TabIndex = 0
        Me.lblChushoTokuteiKeieiKojo1.Text = "中小企業者等が特定経営力向上設備等を"
        '
        'lblOkinawaKikaishutokuNo3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuNo3.Appearance = Appearance5
        Me.lblOkinawaKikaishutokuNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuNo3.Location = New System.Drawing.Point(525, 194)
        Me.lblOkinawaKikaishutokuNo3.Name = "lblOkinawaKikaishutokuNo3"
        Me.lblOkinawaKikaishutokuNo3.Size = New System.Drawing.Size(20, 28)
        Me.lblOkinawaKikaishutokuNo3.TabIndex = 0
        Me.lblOkinawaKikaishutokuNo3.Text = "⑥"
        '
        'lblOkinawaKikaishutokuNo4
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuNo4.Appearance = Appearance6
        Me.lblOkinawaKikaishutokuNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuNo4.Location = New System.Drawing.Point(525, 225)
        Me.lblOkinawaKikaishutokuNo4.Name = "lblOkinawaKikaishutokuNo4"
        Me.lblOkinawaKikaishutokuNo4.Size = New System.Drawing.Size(20, 28)
        Me.lblOkinawaKikaishutokuNo4.TabIndex = 0
        Me.lblOkinawaKikaishutokuNo4.Text = "⑦"
        '
        'lblOkinawaKikaishutokuNo5
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuNo5.Appearance = Appearance7
        Me.lblOkinawaKikaishutokuNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuNo5.Location = New System.Drawing.Point(525, 262)
        Me.lblOkinawaKikaishutokuNo5.Name = "lblOkinawaKikaishutokuNo5"
        Me.lblOkinawaKikaishutokuNo5.Size = New System.Drawing.Size(20, 33)
        Me.lblOkinawaKikaishutokuNo5.TabIndex = 0
        Me.lblOkinawaKikaishutokuNo5.Text = "⑧"
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine101.Location = New System.Drawing.Point(255, 73)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine101.TabIndex = 0
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(2, 121)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine99.TabIndex = 0
        Me.JalnorexLine99.TabStop = False
        '
        'lblOkinawaKikaishutokuHakei4
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuHakei4.Appearance = Appearance8
        Me.lblOkinawaKikaishutokuHakei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuHakei4.Location = New System.Drawing.Point(384, 232)
        Me.lblOkinawaKikaishutokuHakei4.Name = "lblOkinawaKikaishutokuHakei4"
        Me.lblOkinawaKikaishutokuHakei4.Size = New System.Drawing.Size(12, 12)
        Me.lblOkinawaKikaishutokuHakei4.TabIndex = 0
        Me.lblOkinawaKikaishutokuHakei4.Text = "～"
        '
        'lblOkinawaKikaishutokuHakei3
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuHakei3.Appearance = Appearance9
        Me.lblOkinawaKikaishutokuHakei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuHakei3.Location = New System.Drawing.Point(384, 200)
        Me.lblOkinawaKikaishutokuHakei3.Name = "lblOkinawaKikaishutokuHakei3"
        Me.lblOkinawaKikaishutokuHakei3.Size = New System.Drawing.Size(12, 12)
        Me.lblOkinawaKikaishutokuHakei3.TabIndex = 0
        Me.lblOkinawaKikaishutokuHakei3.Text = "～"
        '
        'lblOkinawaKikaishutokuHakei2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuHakei2.Appearance = Appearance10
        Me.lblOkinawaKikaishutokuHakei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuHakei2.Location = New System.Drawing.Point(384, 168)
        Me.lblOkinawaKikaishutokuHakei2.Name = "lblOkinawaKikaishutokuHakei2"
        Me.lblOkinawaKikaishutokuHakei2.Size = New System.Drawing.Size(12, 12)
        Me.lblOkinawaKikaishutokuHakei2.TabIndex = 0
        Me.lblOkinawaKikaishutokuHakei2.Text = "～"
        '
        'lblOkinawaKikaishutokuHakei1
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuHakei1.Appearance = Appearance11
        Me.lblOkinawaKikaishutokuHakei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuHakei1.Location = New System.Drawing.Point(384, 135)
        Me.lblOkinawaKikaishutokuHakei1.Name = "lblOkinawaKikaishutokuHakei1"
        Me.lblOkinawaKikaishutokuHakei1.Size = New System.Drawing.Size(12, 12)
        Me.lblOkinawaKikaishutokuHakei1.TabIndex = 0
        Me.lblOkinawaKikaishutokuHakei1.Text = "～"
        '
        'txtOkinawaKikaishutokuJigyonendoTo1
        '
        Me.txtOkinawaKikaishutokuJigyonendoTo1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoTo1.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo1.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoTo1.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoTo1.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo1.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Location = New System.Drawing.Point(404, 129)
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Name = "txtOkinawaKikaishutokuJigyonendoTo1"
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoTo1.TabIndex = 12
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo1.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoTo2
        '
        Me.txtOkinawaKikaishutokuJigyonendoTo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoTo2.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo2.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoTo2.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoTo2.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo2.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Location = New System.Drawing.Point(404, 162)
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Name = "txtOkinawaKikaishutokuJigyonendoTo2"
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoTo2.TabIndex = 16
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo2.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoTo3
        '
        Me.txtOkinawaKikaishutokuJigyonendoTo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoTo3.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo3.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoTo3.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo3.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Location = New System.Drawing.Point(404, 195)
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Name = "txtOkinawaKikaishutokuJigyonendoTo3"
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoTo3.TabIndex = 20
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo3.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoTo4
        '
        Me.txtOkinawaKikaishutokuJigyonendoTo4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoTo4.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo4.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoTo4.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo4.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Location = New System.Drawing.Point(404, 226)
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Name = "txtOkinawaKikaishutokuJigyonendoTo4"
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoTo4.TabIndex = 24
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoTo4.Year = 0
        '
        'lblOkinawaKikaishutoku1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutoku1.Appearance = Appearance12
        Me.lblOkinawaKikaishutoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutoku1.JustifyFull = True
        Me.lblOkinawaKikaishutoku1.JustifyPaddingLeft = 5
        Me.lblOkinawaKikaishutoku1.JustifyPaddingRight = 5
        Me.lblOkinawaKikaishutoku1.Location = New System.Drawing.Point(6, 184)
        Me.lblOkinawaKikaishutoku1.Name = "lblOkinawaKikaishutoku1"
        Me.lblOkinawaKikaishutoku1.Size = New System.Drawing.Size(244, 22)
        Me.lblOkinawaKikaishutoku1.TabIndex = 0
        Me.lblOkinawaKikaishutoku1.Text = "沖縄の特定地域において工業用機械等を"
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(255, 362)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine72.TabIndex = 0
        Me.JalnorexLine72.TabStop = False
        '
        'lblOkinawaKikaishutokuGokei2
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuGokei2.Appearance = Appearance13
        Me.lblOkinawaKikaishutokuGokei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaKikaishutokuGokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuGokei2.Location = New System.Drawing.Point(550, 259)
        Me.lblOkinawaKikaishutokuGokei2.Name = "lblOkinawaKikaishutokuGokei2"
        Me.lblOkinawaKikaishutokuGokei2.Size = New System.Drawing.Size(116, 12)
        Me.lblOkinawaKikaishutokuGokei2.TabIndex = 0
        Me.lblOkinawaKikaishutokuGokei2.Text = "別表六(十六)｢21」"
        '
        'txtOkinawaKikaishutokuChokaKoseigakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(691, 273)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Name = "txtOkinawaKikaishutokuChokaKoseigakuZenkiKei"
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TabIndex = 0
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtOkinawaKikaishutokuKojoKanogakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAndClear
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(551, 273)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Name = "txtOkinawaKikaishutokuKojoKanogakuZenkiKei"
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Value = Nothing
        '
    End Sub

#End Region
End Class
