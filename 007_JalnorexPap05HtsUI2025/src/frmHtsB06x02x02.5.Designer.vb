Partial Public Class frmHtsB06x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtZenkiGengaku4Ki
        '
        Me.txtZenkiGengaku4Ki.CalculateValue = New Decimal(0)
        Me.txtZenkiGengaku4Ki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiGengaku4Ki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiGengaku4Ki.Name = "txtZenkiGengaku4Ki"
        Me.txtZenkiGengaku4Ki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiGengaku4Ki.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiGengaku4Ki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku4Ki.TabIndex = 66
        Me.txtZenkiGengaku4Ki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiGengaku4Ki.Value = Nothing
        '
        'lblZenkiGengaku4Ki
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblZenkiGengaku4Ki.Appearance = appearance1
        Me.lblZenkiGengaku4Ki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengaku4Ki.JustifyPaddingLeft = 1
        Me.lblZenkiGengaku4Ki.JustifyPaddingRight = 1
        Me.lblZenkiGengaku4Ki.Location = New System.Drawing.Point(607, 560)
        Me.lblZenkiGengaku4Ki.Name = "lblZenkiGengaku4Ki"
        Me.lblZenkiGengaku4Ki.Size = New System.Drawing.Size(37, 25)
        Me.lblZenkiGengaku4Ki.TabIndex = 843
        Me.lblZenkiGengaku4Ki.Text = "期分"
        '
        'txtZenkiGengaku3Ki
        '
        Me.txtZenkiGengaku3Ki.CalculateValue = New Decimal(0)
        Me.txtZenkiGengaku3Ki.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtZenkiGengaku3Ki.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtZenkiGengaku3Ki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku3Ki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku3Ki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku3Ki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku3Ki.Location = New System.Drawing.Point(678, 484)
        Me.txtZenkiGengaku3Ki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiGengaku3Ki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiGengaku3Ki.Name = "txtZenkiGengaku3Ki"
        Me.txtZenkiGengaku3Ki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiGengaku3Ki.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiGengaku3Ki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku3Ki.TabIndex = 59
        Me.txtZenkiGengaku3Ki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiGengaku3Ki.Value = Nothing
        '
        'lblZenkiGengaku3Ki
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblZenkiGengaku3Ki.Appearance = appearance2
        Me.lblZenkiGengaku3Ki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengaku3Ki.JustifyPaddingLeft = 1
        Me.lblZenkiGengaku3Ki.JustifyPaddingRight = 1
        Me.lblZenkiGengaku3Ki.Location = New System.Drawing.Point(607, 485)
        Me.lblZenkiGengaku3Ki.Name = "lblZenkiGengaku3Ki"
        Me.lblZenkiGengaku3Ki.Size = New System.Drawing.Size(37, 25)
        Me.lblZenkiGengaku3Ki.TabIndex = 839
        Me.lblZenkiGengaku3Ki.Text = "期分"
        '
        'txtZenkiGengaku2Ki
        '
        Me.txtZenkiGengaku2Ki.CalculateValue = New Decimal(0)
        Me.txtZenkiGengaku2Ki.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtZenkiGengaku2Ki.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtZenkiGengaku2Ki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku2Ki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku2Ki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku2Ki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku2Ki.Location = New System.Drawing.Point(678, 408)
        Me.txtZenkiGengaku2Ki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiGengaku2Ki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiGengaku2Ki.Name = "txtZenkiGengaku2Ki"
        Me.txtZenkiGengaku2Ki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiGengaku2Ki.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiGengaku2Ki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku2Ki.TabIndex = 50
        Me.txtZenkiGengaku2Ki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiGengaku2Ki.Value = Nothing
        '
        'lblZenkiGengaku2Ki
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblZenkiGengaku2Ki.Appearance = appearance3
        Me.lblZenkiGengaku2Ki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengaku2Ki.JustifyPaddingLeft = 1
        Me.lblZenkiGengaku2Ki.JustifyPaddingRight = 1
        Me.lblZenkiGengaku2Ki.Location = New System.Drawing.Point(607, 408)
        Me.lblZenkiGengaku2Ki.Name = "lblZenkiGengaku2Ki"
        Me.lblZenkiGengaku2Ki.Size = New System.Drawing.Size(37, 25)
        Me.lblZenkiGengaku2Ki.TabIndex = 835
        Me.lblZenkiGengaku2Ki.Text = "期分"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(457, 608)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine16.TabIndex = 832
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(458, 532)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine15.TabIndex = 831
        Me.JalnorexLine15.TabStop = False
        '
        'txtZenkiGengaku1Ki
        '
        Me.txtZenkiGengaku1Ki.CalculateValue = New Decimal(0)
        Me.txtZenkiGengaku1Ki.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtZenkiGengaku1Ki.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtZenkiGengaku1Ki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku1Ki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku1Ki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku1Ki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku1Ki.Location = New System.Drawing.Point(678, 332)
        Me.txtZenkiGengaku1Ki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiGengaku1Ki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiGengaku1Ki.Name = "txtZenkiGengaku1Ki"
        Me.txtZenkiGengaku1Ki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiGengaku1Ki.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiGengaku1Ki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku1Ki.TabIndex = 43
        Me.txtZenkiGengaku1Ki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiGengaku1Ki.Value = Nothing
        '
        'lblZenkiGengaku1Ki
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblZenkiGengaku1Ki.Appearance = appearance4
        Me.lblZenkiGengaku1Ki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengaku1Ki.JustifyPaddingLeft = 1
        Me.lblZenkiGengaku1Ki.JustifyPaddingRight = 1
        Me.lblZenkiGengaku1Ki.Location = New System.Drawing.Point(607, 329)
        Me.lblZenkiGengaku1Ki.Name = "lblZenkiGengaku1Ki"
        Me.lblZenkiGengaku1Ki.Size = New System.Drawing.Size(37, 25)
        Me.lblZenkiGengaku1Ki.TabIndex = 829
        Me.lblZenkiGengaku1Ki.Text = "期分"
        '
        'txtZenkiGengaku1KiNendoFrom
        '
        Me.txtZenkiGengaku1KiNendoFrom.ButtonWidth = 11
        Me.txtZenkiGengaku1KiNendoFrom.CmbEraWidth = 22
        Me.txtZenkiGengaku1KiNendoFrom.CmbNumWidth = 21
        Me.txtZenkiGengaku1KiNendoFrom.Day = 0
        Me.txtZenkiGengaku1KiNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoFrom.Era = "令和"
        Me.txtZenkiGengaku1KiNendoFrom.EraNumber = 5
        Me.txtZenkiGengaku1KiNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoFrom.EraSetting = True
        Me.txtZenkiGengaku1KiNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku1KiNendoFrom.Location = New System.Drawing.Point(465, 317)
        Me.txtZenkiGengaku1KiNendoFrom.Month = 0
        Me.txtZenkiGengaku1KiNendoFrom.Name = "txtZenkiGengaku1KiNendoFrom"
        Me.txtZenkiGengaku1KiNendoFrom.Size = New System.Drawing.Size(136, 24)
        Me.txtZenkiGengaku1KiNendoFrom.TabIndex = 39
        Me.txtZenkiGengaku1KiNendoFrom.Value = New Date(CType(0, Long))
        Me.txtZenkiGengaku1KiNendoFrom.Year = 0
        '
        'txtTokiGengakuTotal
        '
        Me.txtTokiGengakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuTotal.CalculateValue = New Decimal(0)
        Me.txtTokiGengakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtTokiGengakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtTokiGengakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiGengakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiGengakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiGengakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuTotal.Location = New System.Drawing.Point(678, 261)
        Me.txtTokiGengakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiGengakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiGengakuTotal.Name = "txtTokiGengakuTotal"
        Me.txtTokiGengakuTotal.ReadOnly = True
        Me.txtTokiGengakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiGengakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiGengakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuTotal.TabIndex = 36
        Me.txtTokiGengakuTotal.TabStop = False
        Me.txtTokiGengakuTotal.Value = Nothing
        '
        'lblTokiGengakuTotal2
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuTotal2.Appearance = appearance5
        Me.lblTokiGengakuTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuTotal2.JustifyPaddingLeft = 1
        Me.lblTokiGengakuTotal2.JustifyPaddingRight = 1
        Me.lblTokiGengakuTotal2.Location = New System.Drawing.Point(458, 276)
        Me.lblTokiGengakuTotal2.Name = "lblTokiGengakuTotal2"
        Me.lblTokiGengakuTotal2.Size = New System.Drawing.Size(187, 15)
        Me.lblTokiGengakuTotal2.TabIndex = 825
        Me.lblTokiGengakuTotal2.Text = "(10)+(11)+(12)"
        '
        'lblTokiGengakuTotal1
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuTotal1.Appearance = appearance6
        Me.lblTokiGengakuTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuTotal1.JustifyPaddingLeft = 1
        Me.lblTokiGengakuTotal1.JustifyPaddingRight = 1
        Me.lblTokiGengakuTotal1.Location = New System.Drawing.Point(458, 245)
        Me.lblTokiGengakuTotal1.Name = "lblTokiGengakuTotal1"
        Me.lblTokiGengakuTotal1.Size = New System.Drawing.Size(187, 25)
        Me.lblTokiGengakuTotal1.TabIndex = 824
        Me.lblTokiGengakuTotal1.Text = "計"
        '
        'txtTokiGengakuSpecialGengaku
        '
        Me.txtTokiGengakuSpecialGengaku.CalculateValue = New Decimal(0)
        Me.txtTokiGengakuSpecialGengaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtTokiGengakuSpecialGengaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtTokiGengakuSpecialGengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiGengakuSpecialGengaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuSpecialGengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiGengakuSpecialGengaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiGengakuSpecialGengaku.Location = New System.Drawing.Point(678, 187)
        Me.txtTokiGengakuSpecialGengaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiGengakuSpecialGengaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiGengakuSpecialGengaku.Name = "txtTokiGengakuSpecialGengaku"
        Me.txtTokiGengakuSpecialGengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiGengakuSpecialGengaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiGengakuSpecialGengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuSpecialGengaku.TabIndex = 33
        Me.txtTokiGengakuSpecialGengaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiGengakuSpecialGengaku.Value = Nothing
        '
        'lblTokiGengakuSpecialGengaku1
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuSpecialGengaku1.Appearance = appearance7
        Me.lblTokiGengakuSpecialGengaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuSpecialGengaku1.JustifyFull = True
        Me.lblTokiGengakuSpecialGengaku1.JustifyPaddingLeft = 1
        Me.lblTokiGengakuSpecialGengaku1.JustifyPaddingRight = 1
        Me.lblTokiGengakuSpecialGengaku1.Location = New System.Drawing.Point(460, 190)
        Me.lblTokiGengakuSpecialGengaku1.Name = "lblTokiGengakuSpecialGengaku1"
        Me.lblTokiGengakuSpecialGengaku1.Size = New System.Drawing.Size(184, 16)
        Me.lblTokiGengakuSpecialGengaku1.TabIndex = 821
        Me.lblTokiGengakuSpecialGengaku1.Text = "外国関係会社に係る減額分"
        '
        'lblTokiGengakuMinashiGengaku3
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuMinashiGengaku3.Appearance = appearance8
        Me.lblTokiGengakuMinashiGengaku3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuMinashiGengaku3.JustifyPaddingLeft = 5
        Me.lblTokiGengakuMinashiGengaku3.JustifyPaddingRight = 5
        Me.lblTokiGengakuMinashiGengaku3.Location = New System.Drawing.Point(492, 126)
        Me.lblTokiGengakuMinashiGengaku3.Name = "lblTokiGengakuMinashiGengaku3"
        Me.lblTokiGengakuMinashiGengaku3.Size = New System.Drawing.Size(124, 15)
        Me.lblTokiGengakuMinashiGengaku3.TabIndex = 820
        Me.lblTokiGengakuMinashiGengaku3.Text = "(別表六(四)｢32｣)"
        '
        'lblTokiGengakuMinashiGengaku2
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuMinashiGengaku2.Appearance = appearance9
        Me.lblTokiGengakuMinashiGengaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuMinashiGengaku2.JustifyFull = True
        Me.lblTokiGengakuMinashiGengaku2.JustifyPaddingLeft = 1
        Me.lblTokiGengakuMinashiGengaku2.JustifyPaddingRight = 1
        Me.lblTokiGengakuMinashiGengaku2.Location = New System.Drawing.Point(463, 105)
        Me.lblTokiGengakuMinashiGengaku2.Name = "lblTokiGengakuMinashiGengaku2"
        Me.lblTokiGengakuMinashiGengaku2.Size = New System.Drawing.Size(182, 15)
        Me.lblTokiGengakuMinashiGengaku2.TabIndex = 819
        Me.lblTokiGengakuMinashiGengaku2.Text = "に係る減額分"
        '
        'lblTokiGengakuMinashiGengaku1
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuMinashiGengaku1.Appearance = appearance10
        Me.lblTokiGengakuMinashiGengaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuMinashiGengaku1.JustifyFull = True
        Me.lblTokiGengakuMinashiGengaku1.JustifyPaddingLeft = 1
        Me.lblTokiGengakuMinashiGengaku1.JustifyPaddingRight = 1
        Me.lblTokiGengakuMinashiGengaku1.Location = New System.Drawing.Point(463, 84)
        Me.lblTokiGengakuMinashiGengaku1.Name = "lblTokiGengakuMinashiGengaku1"
        Me.lblTokiGengakuMinashiGengaku1.Size = New System.Drawing.Size(182, 15)
        Me.lblTokiGengakuMinashiGengaku1.TabIndex = 818
        Me.lblTokiGengakuMinashiGengaku1.Text = "みなし納付分"
        '
        'txtTokiGengakuMinashiGengaku
        '
        Me.txtTokiGengakuMinashiGengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuMinashiGengaku.CalculateValue = New Decimal(0)
        Me.txtTokiGengakuMinashiGengaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtTokiGengakuMinashiGengaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtTokiGengakuMinashiGengaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiGengakuMinashiGengaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuMinashiGengaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiGengakuMinashiGengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuMinashiGengaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuMinashiGengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiGengakuMinashiGengaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuMinashiGengaku.Location = New System.Drawing.Point(678, 104)
        Me.txtTokiGengakuMinashiGengaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiGengakuMinashiGengaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiGengakuMinashiGengaku.Name = "txtTokiGengakuMinashiGengaku"
        Me.txtTokiGengakuMinashiGengaku.ReadOnly = True
        Me.txtTokiGengakuMinashiGengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiGengakuMinashiGengaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiGengakuMinashiGengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuMinashiGengaku.TabIndex = 30
        Me.txtTokiGengakuMinashiGengaku.TabStop = False
        Me.txtTokiGengakuMinashiGengaku.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(458, 456)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine14.TabIndex = 816
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(458, 380)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine13.TabIndex = 815
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(413, 304)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine11.TabIndex = 814
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(458, 238)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine9.TabIndex = 813
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(457, 152)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(365, 1)
        Me.JalnorexLine8.TabIndex = 812
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(49, 92)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(364, 1)
        Me.JalnorexLine7.TabIndex = 811
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(458, 76)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(364, 1)
        Me.JalnorexLine25.TabIndex = 809
        Me.JalnorexLine25.TabStop = False
        '
        'lblTokiGengakuNofuGengaku2
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblTokiGengakuNofuGengaku2.Appearance = appearance11
        Me.lblTokiGengakuNofuGengaku2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiGengakuNofuGengaku2.JustifyPaddingLeft = 5
        Me.lblTokiGengakuNofuGengaku2.JustifyPaddingRight = 5
        Me.lblTokiGengakuNofuGengaku2.Location = New System.Drawing.Point(492, 48)
        Me.lblTokiGengakuNofuGengaku2.Name = "lblTokiGengakuNofuGengaku2"
        Me.lblTokiGengakuNofuGengaku2.Size = New System.Drawing.Size(124, 15)
        Me.lblTokiGengakuNofuGengaku2.TabIndex = 808
        Me.lblTokiGengakuNofuGengaku2.Text = "(別表六(四)｢31｣)"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(264, 2)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine6.TabIndex = 807
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(647, 2)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 902)
        Me.JalnorexLine5.TabIndex = 806
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(669, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 902)
        Me.JalnorexLine4.TabIndex = 805
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(457, 2)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 682)
        Me.JalnorexLine3.TabIndex = 804
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.Location = New System.Drawing.Point(413, 2)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine1.TabIndex = 803
        Me.JalnorexLine1.TabStop = False
        '
        'txtTokiGengakuNofuGengaku
        '
        Me.txtTokiGengakuNofuGengaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuNofuGengaku.CalculateValue = New Decimal(0)
        Me.txtTokiGengakuNofuGengaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtTokiGengakuNofuGengaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.None
        Me.txtTokiGengakuNofuGengaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiGengakuNofuGengaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiGengakuNofuGengaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiGengakuNofuGengaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuNofuGengaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuNofuGengaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiGengakuNofuGengaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiGengakuNofuGengaku.Location = New System.Drawing.Point(678, 28)
        Me.txtTokiGengakuNofuGengaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiGengakuNofuGengaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiGengakuNofuGengaku.Name = "txtTokiGengakuNofuGengaku"
        Me.txtTokiGengakuNofuGengaku.ReadOnly = True
        Me.txtTokiGengakuNofuGengaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiGengakuNofuGengaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiGengakuNofuGengaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiGengakuNofuGengaku.TabIndex = 27
        Me.txtTokiGengakuNofuGengaku.TabStop = False
        Me.txtTokiGengakuNofuGengaku.Value = Nothing
        '
        'lblYen2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = appearance12
        Me.lblYen2.AutoSize = True
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(800, 6)
        Me.lblYen2.Name = "lblYen2"
    End Sub

End Class
