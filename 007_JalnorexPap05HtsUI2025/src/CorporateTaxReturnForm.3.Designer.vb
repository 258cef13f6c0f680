Partial Class frmHtsB01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtDohiKbn
        '
        Me.txtDohiKbn.Size = New System.Drawing.Size(198, 20)
        Me.txtDohiKbn.TabIndex = 20
        Me.txtDohiKbn.TabStop = False
        Me.txtDohiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtDohiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtShihonkin
        '
        Me.txtShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihonkin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShihonkin.Location = New System.Drawing.Point(494, 117)
        Me.txtShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonkin.Name = "txtShihonkin"
        Me.txtShihonkin.ReadOnly = True
        Me.txtShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonkin.Size = New System.Drawing.Size(126, 21)
        Me.txtShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.TabIndex = 18
        Me.txtShihonkin.TabStop = False
        Me.txtShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShihonkin.Value = Nothing
        '
        'txtAoiroShinkokuKbn
        '
        Me.txtAoiroShinkokuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAoiroShinkokuKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtAoiroShinkokuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAoiroShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAoiroShinkokuKbn.Location = New System.Drawing.Point(656, 28)
        Me.txtAoiroShinkokuKbn.MaxLength = 8
        Me.txtAoiroShinkokuKbn.Name = "txtAoiroShinkokuKbn"
        Me.txtAoiroShinkokuKbn.ReadOnly = True
        Me.txtAoiroShinkokuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAoiroShinkokuKbn.Size = New System.Drawing.Size(36, 21)
        Me.txtAoiroShinkokuKbn.TabIndex = 29
        Me.txtAoiroShinkokuKbn.TabStop = False
        Me.txtAoiroShinkokuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtAoiroShinkokuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtSeiriCode
        '
        Me.txtSeiriCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSeiriCode.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSeiriCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeiriCode.Location = New System.Drawing.Point(710, 53)
        Me.txtSeiriCode.MaxLength = 8
        Me.txtSeiriCode.Name = "txtSeiriCode"
        Me.txtSeiriCode.ReadOnly = True
        Me.txtSeiriCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSeiriCode.Size = New System.Drawing.Size(91, 21)
        Me.txtSeiriCode.TabIndex = 30
        Me.txtSeiriCode.TabStop = False
        Me.txtSeiriCode.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtSeiriCode.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtZeiShoriBeppyo
        '
        Me.txtZeiShoriBeppyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiShoriBeppyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiShoriBeppyo.HighlightText = True
        Me.txtZeiShoriBeppyo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeiShoriBeppyo.Location = New System.Drawing.Point(618, 30)
        Me.txtZeiShoriBeppyo.MaxLength = 1
        Me.txtZeiShoriBeppyo.Name = "txtZeiShoriBeppyo"
        Me.txtZeiShoriBeppyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiShoriBeppyo.Size = New System.Drawing.Size(18, 25)
        Me.txtZeiShoriBeppyo.TabIndex = 16
        Me.txtZeiShoriBeppyo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiShoriBeppyo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtZeiShoriYohi
        '
        Me.txtZeiShoriYohi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiShoriYohi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiShoriYohi.HighlightText = True
        Me.txtZeiShoriYohi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeiShoriYohi.Location = New System.Drawing.Point(572, 30)
        Me.txtZeiShoriYohi.MaxLength = 1
        Me.txtZeiShoriYohi.Name = "txtZeiShoriYohi"
        Me.txtZeiShoriYohi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiShoriYohi.Size = New System.Drawing.Size(18, 25)
        Me.txtZeiShoriYohi.TabIndex = 15
        Me.txtZeiShoriYohi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtZeiShoriYohi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtZeiShoriShokan
        '
        Me.txtZeiShoriShokan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiShoriShokan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiShoriShokan.HighlightText = True
        Me.txtZeiShoriShokan.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeiShoriShokan.Location = New System.Drawing.Point(402, 30)
        Me.txtZeiShoriShokan.MaxLength = 3
        Me.txtZeiShoriShokan.Name = "txtZeiShoriShokan"
        Me.txtZeiShoriShokan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiShoriShokan.Size = New System.Drawing.Size(29, 25)
        Me.txtZeiShoriShokan.TabIndex = 12
        Me.txtZeiShoriShokan.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'pnlRangaiOver
        '
        Me.pnlRangaiOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlRangaiOver.Controls.Add(Me.txtRangaiOver)
        Me.pnlRangaiOver.Location = New System.Drawing.Point(0, 0)
        Me.pnlRangaiOver.Name = "pnlRangaiOver"
        Me.pnlRangaiOver.Size = New System.Drawing.Size(804, 24)
        Me.pnlRangaiOver.TabIndex = 0
        '
        'txtRangaiOver
        '
        Me.txtRangaiOver.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiOver.EditMode = GrapeCity.Win.Input.EditMode.Overwrite
        Me.txtRangaiOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiOver.HighlightText = True
        Me.txtRangaiOver.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiOver.Location = New System.Drawing.Point(8, 3)
        Me.txtRangaiOver.MaxLength = 60
        Me.txtRangaiOver.Name = "txtRangaiOver"
        Me.txtRangaiOver.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiOver.Size = New System.Drawing.Size(485, 19)
        Me.txtRangaiOver.TabIndex = 0
        Me.txtRangaiOver.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtZeiShoriGaikyosho
        '
        Me.txtZeiShoriGaikyosho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiShoriGaikyosho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiShoriGaikyosho.HighlightText = True
        Me.txtZeiShoriGaikyosho.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeiShoriGaikyosho.Location = New System.Drawing.Point(524, 30)
        Me.txtZeiShoriGaikyosho.MaxLength = 2
        Me.txtZeiShoriGaikyosho.Name = "txtZeiShoriGaikyosho"
        Me.txtZeiShoriGaikyosho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiShoriGaikyosho.Size = New System.Drawing.Size(21, 25)
        Me.txtZeiShoriGaikyosho.TabIndex = 14
        Me.txtZeiShoriGaikyosho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtZeiShoriGyoshumoku
        '
        Me.txtZeiShoriGyoshumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeiShoriGyoshumoku.EditMode = GrapeCity.Win.Input.EditMode.FixedInsert
        Me.txtZeiShoriGyoshumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeiShoriGyoshumoku.HighlightText = True
        Me.txtZeiShoriGyoshumoku.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZeiShoriGyoshumoku.Location = New System.Drawing.Point(459, 30)
        Me.txtZeiShoriGyoshumoku.MaxLength = 4
        Me.txtZeiShoriGyoshumoku.Name = "txtZeiShoriGyoshumoku"
        Me.txtZeiShoriGyoshumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeiShoriGyoshumoku.Size = New System.Drawing.Size(38, 25)
        Me.txtZeiShoriGyoshumoku.TabIndex = 13
        Me.txtZeiShoriGyoshumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaAddress2
        '
        Me.txtDaihyoshaAddress2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDaihyoshaAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress2.HighlightText = True
        Me.txtDaihyoshaAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress2.Location = New System.Drawing.Point(54, 316)
        Me.txtDaihyoshaAddress2.MaxLength = 40
        Me.txtDaihyoshaAddress2.Name = "txtDaihyoshaAddress2"
        Me.txtDaihyoshaAddress2.ReadOnly = True
        Me.txtDaihyoshaAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaAddress2.Size = New System.Drawing.Size(324, 21)
        Me.txtDaihyoshaAddress2.TabIndex = 11
        Me.txtDaihyoshaAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtDaihyoshaAddress1
        '
        Me.txtDaihyoshaAddress1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDaihyoshaAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress1.HighlightText = True
        Me.txtDaihyoshaAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress1.Location = New System.Drawing.Point(54, 296)
        Me.txtDaihyoshaAddress1.MaxLength = 40
        Me.txtDaihyoshaAddress1.Name = "txtDaihyoshaAddress1"
        Me.txtDaihyoshaAddress1.ReadOnly = True
        Me.txtDaihyoshaAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaAddress1.Size = New System.Drawing.Size(324, 21)
        Me.txtDaihyoshaAddress1.TabIndex = 10
        Me.txtDaihyoshaAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine149
        '
        Me.JalnorexLine149.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine149.Location = New System.Drawing.Point(653, 284)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(150, 1)
        Me.JalnorexLine149.TabIndex = 254
        Me.JalnorexLine149.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(1, 286)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine7.TabIndex = 6
        Me.JalnorexLine7.TabStop = False
        '
        'txtHojinName
        '
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.HighlightText = True
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(54, 173)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinName.Size = New System.Drawing.Size(324, 21)
        Me.txtHojinName.TabIndex = 7
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(379, 258)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine41.TabIndex = 29
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(379, 24)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine15.TabIndex = 2
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(435, 24)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine17.TabIndex = 4
        Me.JalnorexLine17.TabStop = False
        '
        'lblDohiKbn
        '
        Me.lblDohiKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDohiKbn.JustifyFull = True
        Me.lblDohiKbn.Location = New System.Drawing.Point(379, 179)
        Me.lblDohiKbn.Name = "lblDohiKbn"
        Me.lblDohiKbn.Size = New System.Drawing.Size(57, 15)
        Me.lblDohiKbn.TabIndex = 44
        Me.lblDohiKbn.Text = "同非区分"
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine128.Location = New System.Drawing.Point(750, 152)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine128.TabIndex = 249
        Me.JalnorexLine128.TabStop = False
        '
        'txtDaihyoshaFurigana
        '
        Me.txtDaihyoshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFurigana.Format = "H"
        Me.txtDaihyoshaFurigana.HighlightText = True
        Me.txtDaihyoshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFurigana.Location = New System.Drawing.Point(54, 230)
        Me.txtDaihyoshaFurigana.MaxLength = 36
        Me.txtDaihyoshaFurigana.Name = "txtDaihyoshaFurigana"
        Me.txtDaihyoshaFurigana.ReadOnly = True
        Me.txtDaihyoshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaFurigana.Size = New System.Drawing.Size(324, 21)
        Me.txtDaihyoshaFurigana.TabIndex = 8
        Me.txtDaihyoshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 344)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(804, 2)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'txtDaihyosha
        '
        Me.txtDaihyosha.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDaihyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyosha.HighlightText = True
        Me.txtDaihyosha.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyosha.Location = New System.Drawing.Point(54, 259)
        Me.txtDaihyosha.MaxLength = 36
        Me.txtDaihyosha.Name = "txtDaihyosha"
        Me.txtDaihyosha.ReadOnly = True
        Me.txtDaihyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyosha.Size = New System.Drawing.Size(324, 21)
        Me.txtDaihyosha.TabIndex = 9
        Me.txtDaihyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJigyoShumokuName
        '
        Me.txtJigyoShumokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShumokuName.HighlightText = True
        Me.txtJigyoShumokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoShumokuName.Location = New System.Drawing.Point(438, 88)
        Me.txtJigyoShumokuName.MaxLength = 32
        Me.txtJigyoShumokuName.Name = "txtJigyoShumokuName"
        Me.txtJigyoShumokuName.ReadOnly = True
        Me.txtJigyoShumokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShumokuName.Size = New System.Drawing.Size(200, 21)
        Me.txtJigyoShumokuName.TabIndex = 17
        Me.txtJigyoShumokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.LineWidth = 2
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 24)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(2, 320)
        Me.JalnorexLine14.TabIndex = 1
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(52, 61)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 284)
        Me.JalnorexLine16.TabIndex = 3
        Me.JalnorexLine16.TabStop = False
        '
        'lblDaihyosha_1
        '
        Me.lblDaihyosha_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyosha_1.Location = New System.Drawing.Point(2, 263)
        Me.lblDaihyosha_1.Name = "lblDaihyosha_1"
        Me.lblDaihyosha_1.Size = New System.Drawing.Size(53, 14)
        Me.lblDaihyosha_1.TabIndex = 264
        Me.lblDaihyosha_1.Text = "代 表 者"
        '
        'lblChokuzenJigyo_2
        '
        Me.lblChokuzenJigyo_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokuzenJigyo_2.Location = New System.Drawing.Point(757, 290)
        Me.lblChokuzenJigyo_2.Name = "lblChokuzenJigyo_2"
        Me.lblChokuzenJigyo_2.Size = New System.Drawing.Size(12, 45)
        Me.lblChokuzenJigyo_2.TabIndex = 263
        Me.lblChokuzenJigyo_2.Text = "年度処理"
        '
        'JalnorexLine150
        '
        Me.JalnorexLine150.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine150.Location = New System.Drawing.Point(747, 260)
        Me.JalnorexLine150.Name = "JalnorexLine150"
        Me.JalnorexLine150.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine150.TabIndex = 255
        Me.JalnorexLine150.TabStop = False
        Me.JalnorexLine150.Text = "　　　　　　　　　　　　　　　"
        '
        'lblChokuzenJigyo_1
        '
        Me.lblChokuzenJigyo_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokuzenJigyo_1.Location = New System.Drawing.Point(747, 290)
        Me.lblChokuzenJigyo_1.Name = "lblChokuzenJigyo_1"
        Me.lblChokuzenJigyo_1.Size = New System.Drawing.Size(12, 45)
        Me.lblChokuzenJigyo_1.TabIndex = 262
        Me.lblChokuzenJigyo_1.Text = "直前事業"
        '
        'JalnorexLine153
        '
        Me.JalnorexLine153.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine153.Location = New System.Drawing.Point(771, 260)
        Me.JalnorexLine153.Name = "JalnorexLine153"
        Me.JalnorexLine153.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine153.TabIndex = 261
        Me.JalnorexLine153.TabStop = False
        Me.JalnorexLine153.Text = "　　　　　　　　　　　　　　　"
        '
        'lblShoryaku
        '
        Me.lblShoryaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShoryaku.Location = New System.Drawing.Point(753, 262)
        Me.lblShoryaku.Name = "lblShoryaku"
        Me.lblShoryaku.Size = New System.Drawing.Size(13, 22)
        Me.lblShoryaku.TabIndex = 260
        Me.lblShoryaku.Text = "省略"
        '
        'lblKakuinin
        '
        Appearance181.TextHAlignAsString = "Center"
        Me.lblKakuinin.Appearance = Appearance181
        Me.lblKakuinin.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuinin.Location = New System.Drawing.Point(712, 268)
        Me.lblKakuinin.Name = "lblKakuinin"
        Me.lblKakuinin.Size = New System.Drawing.Size(38, 13)
        Me.lblKakuinin.TabIndex = 259
        Me.lblKakuinin.Text = "確認"
        '
        'JalnorexLine151
        '
        Me.JalnorexLine151.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine151.Location = New System.Drawing.Point(711, 260)
        Me.JalnorexLine151.Name = "JalnorexLine151"
        Me.JalnorexLine151.Size = New System.Drawing.Size(1, 84)
        Me.JalnorexLine151.TabIndex = 256
        Me.JalnorexLine151.TabStop = False
        '
        'JalnorexLine148
        '
        Me.JalnorexLine148.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine148.Location = New System.Drawing.Point(721, 24)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(1, 27)
        Me.JalnorexLine148.TabIndex = 253
        Me.JalnorexLine148.TabStop = False
        '
        'txtUriageKingaku
        '
        Me.txtUriageKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUriageKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtUriageKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "0", "")
        Me.txtUriageKingaku.Location = New System.Drawing.Point(710, 107)
        Me.txtUriageKingaku.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtUriageKingaku.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtUriageKingaku.Name = "txtUriageKingaku"
        Me.txtUriageKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageKingaku.Size = New System.Drawing.Size(91, 21)
        Me.txtUriageKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKingaku.TabIndex = 31
        Me.txtUriageKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtUriageKingaku.Value = Nothing
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(379, 111)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine38.TabIndex = 26
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(379, 172)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine39.TabIndex = 27
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine79
        '
        Me.JalnorexLine79.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine79.LineWidth = 2
        Me.JalnorexLine79.Location = New System.Drawing.Point(803, 24)
        Me.JalnorexLine79.Name = "JalnorexLine79"
        Me.JalnorexLine79.Size = New System.Drawing.Size(2, 320)
        Me.JalnorexLine79.TabIndex = 111
        Me.JalnorexLine79.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine129.Location = New System.Drawing.Point(782, 152)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine129.TabIndex = 252
        Me.JalnorexLine129.TabStop = False
        '
        'lblKbn
        '
        Me.lblKbn.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKbn.JustifyFull = True
        Me.lblKbn.Location = New System.Drawing.Point(782, 159)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(24, 13)
        Me.lblKbn.TabIndex = 251
        Me.lblKbn.Text = "区分"
        '
        'lblShidouTou
        '
        Me.lblShidouTou.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShidouTou.JustifyFull = True
        Me.lblShidouTou.Location = New System.Drawing.Point(750, 159)
        Me.lblShidouTou.Name = "lblShidouTou"
        Me.lblShidouTou.Size = New System.Drawing.Size(35, 13)
        Me.lblShidouTou.TabIndex = 250
        Me.lblShidouTou.Text = "指導等"
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine127.Location = New System.Drawing.Point(719, 152)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine127.TabIndex = 247
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine126.Location = New System.Drawing.Point(689, 152)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(1, 21)
        Me.JalnorexLine126.TabIndex = 243
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine33.Location = New System.Drawing.Point(653, 24)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 320)
        Me.JalnorexLine33.TabIndex = 18
        Me.JalnorexLine33.TabStop = False
        '
        'lblKyokuShitei
        '
        Me.lblKyokuShitei.Font = New System.Drawing.Font("MS UI Gothic", 7.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyokuShitei.JustifyFull = True
    End Sub

End Class
