Partial Class frmHtsSaigaiEkikin
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim lblKishuGenzaiGakuEn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblTorikuzushiGakuEn_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim lblKishuGenzaiGakuUchi_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.Location = New System.Drawing.Point(28, 510)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine36.TabIndex = 112
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 902)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(265, 1)
        Me.JalnorexLine35.TabIndex = 111
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 842)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(265, 1)
        Me.JalnorexLine34.TabIndex = 110
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 782)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(265, 1)
        Me.JalnorexLine33.TabIndex = 109
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 714)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(265, 1)
        Me.JalnorexLine32.TabIndex = 108
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(28, 646)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(237, 1)
        Me.JalnorexLine31.TabIndex = 107
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(28, 578)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(237, 1)
        Me.JalnorexLine30.TabIndex = 106
        Me.JalnorexLine30.TabStop = False
        '
        'chkLastTorikuzushiNendoKbn
        '
        Me.chkLastTorikuzushiNendoKbn.AutoSize = True
        Me.chkLastTorikuzushiNendoKbn.Location = New System.Drawing.Point(35, 304)
        Me.chkLastTorikuzushiNendoKbn.Name = "chkLastTorikuzushiNendoKbn"
        Me.chkLastTorikuzushiNendoKbn.Size = New System.Drawing.Size(120, 17)
        Me.chkLastTorikuzushiNendoKbn.TabIndex = 6
        Me.chkLastTorikuzushiNendoKbn.Text = "最終取崩事業年度"
        '
        'txtKimatsuSaigaiTokubetsuZandaka
        '
        Me.txtKimatsuSaigaiTokubetsuZandaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuSaigaiTokubetsuZandaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuSaigaiTokubetsuZandaka.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKimatsuSaigaiTokubetsuZandaka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuSaigaiTokubetsuZandaka.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuSaigaiTokubetsuZandaka.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKimatsuSaigaiTokubetsuZandaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuSaigaiTokubetsuZandaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuSaigaiTokubetsuZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuSaigaiTokubetsuZandaka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuSaigaiTokubetsuZandaka.Location = New System.Drawing.Point(690, 441)
        Me.txtKimatsuSaigaiTokubetsuZandaka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuSaigaiTokubetsuZandaka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuSaigaiTokubetsuZandaka.Name = "txtKimatsuSaigaiTokubetsuZandaka"
        Me.txtKimatsuSaigaiTokubetsuZandaka.ReadOnly = True
        Me.txtKimatsuSaigaiTokubetsuZandaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuSaigaiTokubetsuZandaka.Size = New System.Drawing.Size(125, 20)
        Me.txtKimatsuSaigaiTokubetsuZandaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuSaigaiTokubetsuZandaka.TabIndex = 104
        Me.txtKimatsuSaigaiTokubetsuZandaka.TabStop = False
        Me.txtKimatsuSaigaiTokubetsuZandaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuSaigaiTokubetsuZandaka.Value = Nothing
        '
        'txtTokiEkikinSannyuGaku
        '
        Me.txtTokiEkikinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiEkikinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiEkikinSannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiEkikinSannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiEkikinSannyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiEkikinSannyuGaku.Location = New System.Drawing.Point(690, 381)
        Me.txtTokiEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiEkikinSannyuGaku.Name = "txtTokiEkikinSannyuGaku"
        Me.txtTokiEkikinSannyuGaku.ReadOnly = True
        Me.txtTokiEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiEkikinSannyuGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtTokiEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiEkikinSannyuGaku.TabIndex = 103
        Me.txtTokiEkikinSannyuGaku.TabStop = False
        Me.txtTokiEkikinSannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiEkikinSannyuGaku.Value = Nothing
        '
        'txtZenkiEkikinSannyuGaku
        '
        Me.txtZenkiEkikinSannyuGaku.BackColor = System.Drawing.Color.White
        Me.txtZenkiEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiEkikinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZenkiEkikinSannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiEkikinSannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZenkiEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiEkikinSannyuGaku.Location = New System.Drawing.Point(690, 322)
        Me.txtZenkiEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiEkikinSannyuGaku.Name = "txtZenkiEkikinSannyuGaku"
        Me.txtZenkiEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiEkikinSannyuGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtZenkiEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiEkikinSannyuGaku.TabIndex = 14
        Me.txtZenkiEkikinSannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiEkikinSannyuGaku.Value = Nothing
        '
        'txtSashihikiKimatsuGenzaiGaku
        '
        Me.txtSashihikiKimatsuGenzaiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKimatsuGenzaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKimatsuGenzaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiKimatsuGenzaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKimatsuGenzaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKimatsuGenzaiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiKimatsuGenzaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKimatsuGenzaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKimatsuGenzaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKimatsuGenzaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKimatsuGenzaiGaku.Location = New System.Drawing.Point(690, 261)
        Me.txtSashihikiKimatsuGenzaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKimatsuGenzaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKimatsuGenzaiGaku.Name = "txtSashihikiKimatsuGenzaiGaku"
        Me.txtSashihikiKimatsuGenzaiGaku.ReadOnly = True
        Me.txtSashihikiKimatsuGenzaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiKimatsuGenzaiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtSashihikiKimatsuGenzaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKimatsuGenzaiGaku.TabIndex = 101
        Me.txtSashihikiKimatsuGenzaiGaku.TabStop = False
        Me.txtSashihikiKimatsuGenzaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiKimatsuGenzaiGaku.Value = Nothing
        '
        'txtTokiTorikuzushiTotal
        '
        Me.txtTokiTorikuzushiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiTorikuzushiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiTorikuzushiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiTorikuzushiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiTorikuzushiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiTorikuzushiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiTorikuzushiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiTorikuzushiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiTorikuzushiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiTorikuzushiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiTorikuzushiTotal.Location = New System.Drawing.Point(690, 201)
        Me.txtTokiTorikuzushiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiTorikuzushiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiTorikuzushiTotal.Name = "txtTokiTorikuzushiTotal"
        Me.txtTokiTorikuzushiTotal.ReadOnly = True
        Me.txtTokiTorikuzushiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiTorikuzushiTotal.Size = New System.Drawing.Size(125, 20)
        Me.txtTokiTorikuzushiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiTorikuzushiTotal.TabIndex = 100
        Me.txtTokiTorikuzushiTotal.TabStop = False
        Me.txtTokiTorikuzushiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiTorikuzushiTotal.Value = Nothing
        '
        'txtShuzenIgaiTorikuzushiGaku
        '
        Me.txtShuzenIgaiTorikuzushiGaku.BackColor = System.Drawing.Color.White
        Me.txtShuzenIgaiTorikuzushiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuzenIgaiTorikuzushiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShuzenIgaiTorikuzushiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShuzenIgaiTorikuzushiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShuzenIgaiTorikuzushiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuzenIgaiTorikuzushiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenIgaiTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenIgaiTorikuzushiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuzenIgaiTorikuzushiGaku.Location = New System.Drawing.Point(690, 140)
        Me.txtShuzenIgaiTorikuzushiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuzenIgaiTorikuzushiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuzenIgaiTorikuzushiGaku.Name = "txtShuzenIgaiTorikuzushiGaku"
        Me.txtShuzenIgaiTorikuzushiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuzenIgaiTorikuzushiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtShuzenIgaiTorikuzushiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenIgaiTorikuzushiGaku.TabIndex = 13
        Me.txtShuzenIgaiTorikuzushiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuzenIgaiTorikuzushiGaku.Value = Nothing
        '
        'txtShuzenTorikuzushiGaku
        '
        Me.txtShuzenTorikuzushiGaku.BackColor = System.Drawing.Color.White
        Me.txtShuzenTorikuzushiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuzenTorikuzushiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShuzenTorikuzushiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShuzenTorikuzushiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShuzenTorikuzushiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuzenTorikuzushiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuzenTorikuzushiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuzenTorikuzushiGaku.Location = New System.Drawing.Point(690, 81)
        Me.txtShuzenTorikuzushiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuzenTorikuzushiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuzenTorikuzushiGaku.Name = "txtShuzenTorikuzushiGaku"
        Me.txtShuzenTorikuzushiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuzenTorikuzushiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtShuzenTorikuzushiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuzenTorikuzushiGaku.TabIndex = 12
        Me.txtShuzenTorikuzushiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuzenTorikuzushiGaku.Value = Nothing
        '
        'txtKishuGenzaiGaku
        '
        Me.txtKishuGenzaiGaku.BackColor = System.Drawing.Color.White
        Me.txtKishuGenzaiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKishuGenzaiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKishuGenzaiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKishuGenzaiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKishuGenzaiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKishuGenzaiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuGenzaiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKishuGenzaiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKishuGenzaiGaku.Location = New System.Drawing.Point(690, 42)
        Me.txtKishuGenzaiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKishuGenzaiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKishuGenzaiGaku.Name = "txtKishuGenzaiGaku"
        Me.txtKishuGenzaiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKishuGenzaiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtKishuGenzaiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKishuGenzaiGaku.TabIndex = 11
        Me.txtKishuGenzaiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKishuGenzaiGaku.Value = Nothing
        '
        'txtZeimuKeisanTokubetsuGaku
        '
        Me.txtZeimuKeisanTokubetsuGaku.BackColor = System.Drawing.Color.White
        Me.txtZeimuKeisanTokubetsuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeimuKeisanTokubetsuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtZeimuKeisanTokubetsuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeimuKeisanTokubetsuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZeimuKeisanTokubetsuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeimuKeisanTokubetsuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuKeisanTokubetsuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimuKeisanTokubetsuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZeimuKeisanTokubetsuGaku.Location = New System.Drawing.Point(690, 18)
        Me.txtZeimuKeisanTokubetsuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZeimuKeisanTokubetsuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZeimuKeisanTokubetsuGaku.Name = "txtZeimuKeisanTokubetsuGaku"
        Me.txtZeimuKeisanTokubetsuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimuKeisanTokubetsuGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtZeimuKeisanTokubetsuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimuKeisanTokubetsuGaku.TabIndex = 10
        Me.txtZeimuKeisanTokubetsuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeimuKeisanTokubetsuGaku.Value = Nothing
        '
        'lblKishuGenzaiGakuEn
        '
        lblKishuGenzaiGakuEn_Appearance.TextHAlignAsString = "Center"
        lblKishuGenzaiGakuEn_Appearance.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiGakuEn.Appearance = lblKishuGenzaiGakuEn_Appearance
        Me.lblKishuGenzaiGakuEn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiGakuEn.Location = New System.Drawing.Point(805, 3)
        Me.lblKishuGenzaiGakuEn.Name = "lblKishuGenzaiGakuEn"
        Me.lblKishuGenzaiGakuEn.Size = New System.Drawing.Size(18, 16)
        Me.lblKishuGenzaiGakuEn.TabIndex = 95
        Me.lblKishuGenzaiGakuEn.Text = "円"
        '
        'lblTorikuzushiGakuEn
        '
        lblTorikuzushiGakuEn_Appearance.TextHAlignAsString = "Center"
        lblTorikuzushiGakuEn_Appearance.TextVAlignAsString = "Middle"
        Me.lblTorikuzushiGakuEn.Appearance = lblTorikuzushiGakuEn_Appearance
        Me.lblTorikuzushiGakuEn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTorikuzushiGakuEn.Location = New System.Drawing.Point(393, 182)
        Me.lblTorikuzushiGakuEn.Name = "lblTorikuzushiGakuEn"
        Me.lblTorikuzushiGakuEn.Size = New System.Drawing.Size(18, 16)
        Me.lblTorikuzushiGakuEn.TabIndex = 94
        Me.lblTorikuzushiGakuEn.Text = "円"
        '
        'lblKishuGenzaiGakuUchi
        '
        lblKishuGenzaiGakuUchi_Appearance.TextHAlignAsString = "Center"
        lblKishuGenzaiGakuUchi_Appearance.TextVAlignAsString = "Middle"
        Me.lblKishuGenzaiGakuUchi.Appearance = lblKishuGenzaiGakuUchi_Appearance
        Me.lblKishuGenzaiGakuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKishuGenzaiGakuUchi.Location = New System.Drawing.Point(682, 3)
        Me.lblKishuGenzaiGakuUchi.Name = "lblKishuGenzaiGakuUchi"
        Me.lblKishuGenzaiGakuUchi.Size = New System.Drawing.Size(18, 16)
        Me.lblKishuGenzaiGakuUchi.TabIndex = 0
        Me.lblKishuGenzaiGakuUchi.Text = "内"
        '
        'txtEkikinSannyuGaku
        '
        Me.txtEkikinSannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtEkikinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEkikinSannyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtEkikinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEkikinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEkikinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikinSannyuGaku.Location = New System.Drawing.Point(280, 441)
        Me.txtEkikinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEkikinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEkikinSannyuGaku.Name = "txtEkikinSannyuGaku"
        Me.txtEkikinSannyuGaku.ReadOnly = True
        Me.txtEkikinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEkikinSannyuGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtEkikinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEkikinSannyuGaku.TabIndex = 9
        Me.txtEkikinSannyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtEkikinSannyuGaku.Value = Nothing
        '
        'txtYoTorikuzushiGaku
        '
        Me.txtYoTorikuzushiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtYoTorikuzushiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYoTorikuzushiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtYoTorikuzushiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYoTorikuzushiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYoTorikuzushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYoTorikuzushiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYoTorikuzushiGaku.Location = New System.Drawing.Point(280, 381)
        Me.txtYoTorikuzushiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYoTorikuzushiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYoTorikuzushiGaku.Name = "txtYoTorikuzushiGaku"
        Me.txtYoTorikuzushiGaku.ReadOnly = True
        Me.txtYoTorikuzushiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYoTorikuzushiGaku.Size = New System.Drawing.Size(125, 20)
        Me.txtYoTorikuzushiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYoTorikuzushiGaku.TabIndex = 8
        Me.txtYoTorikuzushiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYoTorikuzushiGaku.Value = Nothing
        '
        'txtLastTorikuzushiNendoGaku
        '
        Me.txtLastTorikuzushiNendoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtLastTorikuzushiNendoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLastTorikuzushiNendoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtLastTorikuzushiNendoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLastTorikuzushiNendoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtLastTorikuzushiNendoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
