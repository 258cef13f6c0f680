Partial Public Class frmHtsB01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'chkEtaxKampukinTuchiKbn
        '
        Me.chkEtaxKampukinTuchiKbn.Name = "chkEtaxKampukinTuchiKbn"
        Me.chkEtaxKampukinTuchiKbn.Size = New System.Drawing.Size(400, 20)
        Me.chkEtaxKampukinTuchiKbn.TabIndex = 6
        Me.chkEtaxKampukinTuchiKbn.Text = "還付金振込に係る通知について、e-Taxによる通知を希望する"
        '
        'chkChihoHojinzeiKisaiFuyoKbn
        '
        Me.chkChihoHojinzeiKisaiFuyoKbn.Location = New System.Drawing.Point(11, 1080)
        Me.chkChihoHojinzeiKisaiFuyoKbn.Name = "chkChihoHojinzeiKisaiFuyoKbn"
        Me.chkChihoHojinzeiKisaiFuyoKbn.Size = New System.Drawing.Size(20, 20)
        Me.chkChihoHojinzeiKisaiFuyoKbn.TabIndex = 4
        '
        'lblChihoHojinzeiKisaiFuyoKbn
        '
        Me.lblChihoHojinzeiKisaiFuyoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinzeiKisaiFuyoKbn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoHojinzeiKisaiFuyoKbn.IsVertical = True
        Me.lblChihoHojinzeiKisaiFuyoKbn.Location = New System.Drawing.Point(6, 1099)
        Me.lblChihoHojinzeiKisaiFuyoKbn.Name = "lblChihoHojinzeiKisaiFuyoKbn"
        Me.lblChihoHojinzeiKisaiFuyoKbn.Size = New System.Drawing.Size(21, 168)
        Me.lblChihoHojinzeiKisaiFuyoKbn.TabIndex = 714
        Me.lblChihoHojinzeiKisaiFuyoKbn.TabStop = False
        Me.lblChihoHojinzeiKisaiFuyoKbn.Text = "地方法人税額欄の記載不要"
        Me.lblChihoHojinzeiKisaiFuyoKbn.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkKampuKinyuOutputKbn
        '
        Me.chkKampuKinyuOutputKbn.Location = New System.Drawing.Point(451, 1634)
        Me.chkKampuKinyuOutputKbn.Name = "chkKampuKinyuOutputKbn"
        Me.chkKampuKinyuOutputKbn.Size = New System.Drawing.Size(314, 20)
        Me.chkKampuKinyuOutputKbn.TabIndex = 7
        Me.chkKampuKinyuOutputKbn.Text = "還付金額がなくても還付先金融機関を出力"
        '
        'txtRangaiUnderDown_5
        '
        Me.txtRangaiUnderDown_5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderDown_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderDown_5.HighlightText = True
        Me.txtRangaiUnderDown_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderDown_5.Location = New System.Drawing.Point(305, 1694)
        Me.txtRangaiUnderDown_5.MaxLength = 6
        Me.txtRangaiUnderDown_5.Name = "txtRangaiUnderDown_5"
        Me.txtRangaiUnderDown_5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderDown_5.Size = New System.Drawing.Size(52, 19)
        Me.txtRangaiUnderDown_5.TabIndex = 17
        Me.txtRangaiUnderDown_5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderDown_4
        '
        Me.txtRangaiUnderDown_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderDown_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderDown_4.HighlightText = True
        Me.txtRangaiUnderDown_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderDown_4.Location = New System.Drawing.Point(269, 1694)
        Me.txtRangaiUnderDown_4.MaxLength = 4
        Me.txtRangaiUnderDown_4.Name = "txtRangaiUnderDown_4"
        Me.txtRangaiUnderDown_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderDown_4.Size = New System.Drawing.Size(37, 19)
        Me.txtRangaiUnderDown_4.TabIndex = 16
        Me.txtRangaiUnderDown_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderDown_3
        '
        Me.txtRangaiUnderDown_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderDown_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderDown_3.HighlightText = True
        Me.txtRangaiUnderDown_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderDown_3.Location = New System.Drawing.Point(233, 1694)
        Me.txtRangaiUnderDown_3.MaxLength = 4
        Me.txtRangaiUnderDown_3.Name = "txtRangaiUnderDown_3"
        Me.txtRangaiUnderDown_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderDown_3.Size = New System.Drawing.Size(37, 19)
        Me.txtRangaiUnderDown_3.TabIndex = 15
        Me.txtRangaiUnderDown_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderDown_2
        '
        Me.txtRangaiUnderDown_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderDown_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderDown_2.HighlightText = True
        Me.txtRangaiUnderDown_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderDown_2.Location = New System.Drawing.Point(150, 1694)
        Me.txtRangaiUnderDown_2.MaxLength = 10
        Me.txtRangaiUnderDown_2.Name = "txtRangaiUnderDown_2"
        Me.txtRangaiUnderDown_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderDown_2.Size = New System.Drawing.Size(84, 19)
        Me.txtRangaiUnderDown_2.TabIndex = 14
        Me.txtRangaiUnderDown_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderDown_1
        '
        Me.txtRangaiUnderDown_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderDown_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderDown_1.HighlightText = True
        Me.txtRangaiUnderDown_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderDown_1.Location = New System.Drawing.Point(43, 1694)
        Me.txtRangaiUnderDown_1.MaxLength = 13
        Me.txtRangaiUnderDown_1.Name = "txtRangaiUnderDown_1"
        Me.txtRangaiUnderDown_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderDown_1.Size = New System.Drawing.Size(108, 19)
        Me.txtRangaiUnderDown_1.TabIndex = 13
        Me.txtRangaiUnderDown_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderUp_5
        '
        Me.txtRangaiUnderUp_5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderUp_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderUp_5.HighlightText = True
        Me.txtRangaiUnderUp_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderUp_5.Location = New System.Drawing.Point(305, 1676)
        Me.txtRangaiUnderUp_5.MaxLength = 6
        Me.txtRangaiUnderUp_5.Name = "txtRangaiUnderUp_5"
        Me.txtRangaiUnderUp_5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderUp_5.Size = New System.Drawing.Size(52, 19)
        Me.txtRangaiUnderUp_5.TabIndex = 12
        Me.txtRangaiUnderUp_5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderUp_4
        '
        Me.txtRangaiUnderUp_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderUp_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderUp_4.HighlightText = True
        Me.txtRangaiUnderUp_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderUp_4.Location = New System.Drawing.Point(269, 1676)
        Me.txtRangaiUnderUp_4.MaxLength = 4
        Me.txtRangaiUnderUp_4.Name = "txtRangaiUnderUp_4"
        Me.txtRangaiUnderUp_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderUp_4.Size = New System.Drawing.Size(37, 19)
        Me.txtRangaiUnderUp_4.TabIndex = 11
        Me.txtRangaiUnderUp_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderUp_3
        '
        Me.txtRangaiUnderUp_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderUp_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderUp_3.HighlightText = True
        Me.txtRangaiUnderUp_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderUp_3.Location = New System.Drawing.Point(233, 1676)
        Me.txtRangaiUnderUp_3.MaxLength = 4
        Me.txtRangaiUnderUp_3.Name = "txtRangaiUnderUp_3"
        Me.txtRangaiUnderUp_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderUp_3.Size = New System.Drawing.Size(37, 19)
        Me.txtRangaiUnderUp_3.TabIndex = 10
        Me.txtRangaiUnderUp_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderUp_2
        '
        Me.txtRangaiUnderUp_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderUp_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderUp_2.HighlightText = True
        Me.txtRangaiUnderUp_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderUp_2.Location = New System.Drawing.Point(150, 1676)
        Me.txtRangaiUnderUp_2.MaxLength = 10
        Me.txtRangaiUnderUp_2.Name = "txtRangaiUnderUp_2"
        Me.txtRangaiUnderUp_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderUp_2.Size = New System.Drawing.Size(84, 19)
        Me.txtRangaiUnderUp_2.TabIndex = 9
        Me.txtRangaiUnderUp_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtRangaiUnderUp_1
        '
        Me.txtRangaiUnderUp_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRangaiUnderUp_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRangaiUnderUp_1.HighlightText = True
        Me.txtRangaiUnderUp_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRangaiUnderUp_1.Location = New System.Drawing.Point(43, 1676)
        Me.txtRangaiUnderUp_1.MaxLength = 13
        Me.txtRangaiUnderUp_1.Name = "txtRangaiUnderUp_1"
        Me.txtRangaiUnderUp_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRangaiUnderUp_1.Size = New System.Drawing.Size(108, 19)
        Me.txtRangaiUnderUp_1.TabIndex = 8
        Me.txtRangaiUnderUp_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'pnlCommon
        '
        Me.pnlCommon.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlCommon.Controls.Add(Me.txtHojinNumber)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine139)
        Me.pnlCommon.Controls.Add(Me.txtTel)
        Me.pnlCommon.Controls.Add(Me.lblTempu)
        Me.pnlCommon.Controls.Add(Me.txtHojinKbn)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine95)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine32)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine12)
        Me.pnlCommon.Controls.Add(Me.txtOldNozeichi)
        Me.pnlCommon.Controls.Add(Me.txtHiChushoHojinKbn)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine11)
        Me.pnlCommon.Controls.Add(Me.txtNozeichiAddress2)
        Me.pnlCommon.Controls.Add(Me.txtNozeichiAddress1)
        Me.pnlCommon.Controls.Add(Me.lblTempuSonekiShobunKbn)
        Me.pnlCommon.Controls.Add(Me.chkTempuSonekiShobunKbn)
        Me.pnlCommon.Controls.Add(Me.txtDohiKbn)
        Me.pnlCommon.Controls.Add(Me.txtShihonkin)
        Me.pnlCommon.Controls.Add(Me.txtAoiroShinkokuKbn)
        Me.pnlCommon.Controls.Add(Me.txtSeiriCode)
        Me.pnlCommon.Controls.Add(Me.txtZeiShoriBeppyo)
        Me.pnlCommon.Controls.Add(Me.txtZeiShoriYohi)
        Me.pnlCommon.Controls.Add(Me.txtZeiShoriShokan)
        Me.pnlCommon.Controls.Add(Me.pnlRangaiOver)
        Me.pnlCommon.Controls.Add(Me.txtZeiShoriGaikyosho)
        Me.pnlCommon.Controls.Add(Me.txtZeiShoriGyoshumoku)
        Me.pnlCommon.Controls.Add(Me.txtDaihyoshaAddress2)
        Me.pnlCommon.Controls.Add(Me.txtDaihyoshaAddress1)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine149)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine7)
        Me.pnlCommon.Controls.Add(Me.txtHojinName)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine41)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine15)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine17)
        Me.pnlCommon.Controls.Add(Me.lblDohiKbn)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine128)
        Me.pnlCommon.Controls.Add(Me.txtDaihyoshaFurigana)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine4)
        Me.pnlCommon.Controls.Add(Me.txtDaihyosha)
        Me.pnlCommon.Controls.Add(Me.txtJigyoShumokuName)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine14)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine16)
        Me.pnlCommon.Controls.Add(Me.lblDaihyosha_1)
        Me.pnlCommon.Controls.Add(Me.lblChokuzenJigyo_2)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine150)
        Me.pnlCommon.Controls.Add(Me.lblChokuzenJigyo_1)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine153)
        Me.pnlCommon.Controls.Add(Me.lblShoryaku)
        Me.pnlCommon.Controls.Add(Me.lblKakuinin)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine151)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine148)
        Me.pnlCommon.Controls.Add(Me.txtUriageKingaku)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine38)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine39)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine79)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine129)
        Me.pnlCommon.Controls.Add(Me.lblKbn)
        Me.pnlCommon.Controls.Add(Me.lblShidouTou)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine127)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine126)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine33)
        Me.pnlCommon.Controls.Add(Me.lblKyokuShitei)
        Me.pnlCommon.Controls.Add(Me.lblChoShitei)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine125)
        Me.pnlCommon.Controls.Add(Me.lblShinkokuKbn)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine124)
        Me.pnlCommon.Controls.Add(Me.lblIchirenNumber)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine80)
        Me.pnlCommon.Controls.Add(Me.lblAoiroShinkokuKbn)
        Me.pnlCommon.Controls.Add(Me.txtZeimushoName)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine5)
        Me.pnlCommon.Controls.Add(Me.lblZeiShoriBeppyo)
        Me.pnlCommon.Controls.Add(Me.lblZeiShoriYohi)
        Me.pnlCommon.Controls.Add(Me.lblZeiShoriGaikyosho)
        Me.pnlCommon.Controls.Add(Me.lblZeiShoriGyoshumoku)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine26)
        Me.pnlCommon.Controls.Add(Me.lblZeiShoriShokan)
        Me.pnlCommon.Controls.Add(Me.lblOldNozeichi)
        Me.pnlCommon.Controls.Add(Me.lblJigyoNendoTo_2)
        Me.pnlCommon.Controls.Add(Me.lblShinkokuNengappi)
        Me.pnlCommon.Controls.Add(Me.lblJigyoNendoTo_1)
        Me.pnlCommon.Controls.Add(Me.lblSeiriCode)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine86)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine85)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine84)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine83)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine82)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine81)
        Me.pnlCommon.Controls.Add(Me.lblUriageKingaku)
        Me.pnlCommon.Controls.Add(Me.lblShoriRan1)
        Me.pnlCommon.Controls.Add(Me.txtHojinFurigana)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine34)
        Me.pnlCommon.Controls.Add(Me.chkTempuJigyoGaikyoKbn)
        Me.pnlCommon.Controls.Add(Me.lblTempuSonekiCalcKbn)
        Me.pnlCommon.Controls.Add(Me.lblTempuKeiyakushoKbn)
        Me.pnlCommon.Controls.Add(Me.lblTempuItenShisanKbn)
        Me.pnlCommon.Controls.Add(Me.lblTempuKamouKbn)
        Me.pnlCommon.Controls.Add(Me.lblTempuTaishakuKbn)
        Me.pnlCommon.Controls.Add(Me.lblTani1)
        Me.pnlCommon.Controls.Add(Me.lblShihonkin)
        Me.pnlCommon.Controls.Add(Me.lblDaihyoshaAddress)
        Me.pnlCommon.Controls.Add(Me.lblHojinFurigana)
        Me.pnlCommon.Controls.Add(Me.lblHojinName)
        Me.pnlCommon.Controls.Add(Me.lblDaihyoshaFurigana)
        Me.pnlCommon.Controls.Add(Me.PhoneLabel)
        Me.pnlCommon.Controls.Add(Me.lblJigyoShumokuName)
        Me.pnlCommon.Controls.Add(Me.lblNozeichiAddress)
        Me.pnlCommon.Controls.Add(Me.chkTempuItenShisanKbn)
        Me.pnlCommon.Controls.Add(Me.chkTempuKeiyakushoKbn)
        Me.pnlCommon.Controls.Add(Me.chkTempuSonekiCalcKbn)
        Me.pnlCommon.Controls.Add(Me.chkTempuKamouKbn)
        Me.pnlCommon.Controls.Add(Me.chkTempuTaishakuKbn)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine37)
        Me.pnlCommon.Controls.Add(Me.lblZeimushoName)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine36)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine35)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine31)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine30)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine29)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine28)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine27)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine1)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine2)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine3)
        Me.pnlCommon.Controls.Add(Me.JalnorexLine6)
        Me.pnlCommon.Controls.Add(Me.lblTempuJigyoGaikyoKbn)
        Me.pnlCommon.Controls.Add(Me.lblTsushinHiduke)
        Me.pnlCommon.Controls.Add(Me.lblHojinNumber)
        Me.pnlCommon.Controls.Add(Me.lblHiChushoHojinKbn_2)
        Me.pnlCommon.Controls.Add(Me.lblHiChushoHojinKbn_1)
        Me.pnlCommon.Controls.Add(Me.lblHojinKbn)
        Me.pnlCommon.Location = New System.Drawing.Point(0, 1)
        Me.pnlCommon.Name = "pnlCommon"
        Me.pnlCommon.Size = New System.Drawing.Size(805, 346)
        Me.pnlCommon.TabIndex = 1
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(54, 201)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinNumber.TabIndex = 282
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightTopTo
        Me.JalnorexLine139.Location = New System.Drawing.Point(1, 199)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(378, 1)
        Me.JalnorexLine139.TabIndex = 280
        Me.JalnorexLine139.TabStop = False
        '
        'txtTel
        '
        Me.txtTel.IsOverWrite = False
        Me.txtTel.Location = New System.Drawing.Point(210, 111)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(153, 23)
        Me.txtTel.TabIndex = 5
        Me.txtTel.Tel = ""
        Me.txtTel.Tel1 = ""
        Me.txtTel.Tel2 = ""
        Me.txtTel.Tel3 = ""
        Me.txtTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.Value = ""
        '
        'lblTempu
        '
        appearance95.TextVAlignAsString = "Middle"
        Me.lblTempu.Appearance = appearance95
        Me.lblTempu.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempu.JustifyFull = True
        Me.lblTempu.Location = New System.Drawing.Point(380, 259)
        Me.lblTempu.Name = "lblTempu"
        Me.lblTempu.Size = New System.Drawing.Size(55, 85)
        Me.lblTempu.TabIndex = 45
        Me.lblTempu.Text = "添付書類"
        '
        'txtHojinKbn
        '
        Me.txtHojinKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinKbn.Location = New System.Drawing.Point(438, 62)
        Me.txtHojinKbn.MaxLength = 20
        Me.txtHojinKbn.Name = "txtHojinKbn"
        Me.txtHojinKbn.ReadOnly = True
        Me.txtHojinKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinKbn.Size = New System.Drawing.Size(200, 20)
        Me.txtHojinKbn.TabIndex = 20
        Me.txtHojinKbn.TabStop = False
        Me.txtHojinKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine95.Location = New System.Drawing.Point(530, 144)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine95.TabIndex = 279
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(435, 172)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 173)
        Me.JalnorexLine32.TabIndex = 278
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightTopTo
        Me.JalnorexLine12.Location = New System.Drawing.Point(379, 144)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine12.TabIndex = 277
        Me.JalnorexLine12.TabStop = False
        '
        'txtOldNozeichi
        '
        Me.txtOldNozeichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOldNozeichi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOldNozeichi.HighlightText = True
        Me.txtOldNozeichi.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOldNozeichi.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Off
        Me.txtOldNozeichi.IsScaleChanging = False
        Me.txtOldNozeichi.Location = New System.Drawing.Point(439, 213)
        Me.txtOldNozeichi.MaxLength = 30
        Me.txtOldNozeichi.MaxRow = 2
        Me.txtOldNozeichi.Name = "txtOldNozeichi"
        Me.txtOldNozeichi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtOldNozeichi.Size = New System.Drawing.Size(195, 31)
        Me.txtOldNozeichi.TabIndex = 21
        Me.txtOldNozeichi.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtHiChushoHojinKbn
        '
        Me.txtHiChushoHojinKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHiChushoHojinKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHiChushoHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHiChushoHojinKbn.Location = New System.Drawing.Point(533, 148)
        Me.txtHiChushoHojinKbn.Name = "txtHiChushoHojinKbn"
        Me.txtHiChushoHojinKbn.ReadOnly = True
        Me.txtHiChushoHojinKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHiChushoHojinKbn.Size = New System.Drawing.Size(104, 20)
        Me.txtHiChushoHojinKbn.TabIndex = 19
        Me.txtHiChushoHojinKbn.TabStop = False
        Me.txtHiChushoHojinKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHiChushoHojinKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.RightTopTo
        Me.JalnorexLine11.Location = New System.Drawing.Point(379, 199)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(261, 1)
        Me.JalnorexLine11.TabIndex = 268
        Me.JalnorexLine11.TabStop = False
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.HighlightText = True
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(54, 84)
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(324, 21)
        Me.txtNozeichiAddress2.TabIndex = 4
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.HighlightText = True
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(54, 64)
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(324, 21)
        Me.txtNozeichiAddress1.TabIndex = 3
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTempuSonekiShobunKbn
        '
        Me.lblTempuSonekiShobunKbn.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTempuSonekiShobunKbn.Location = New System.Drawing.Point(452, 299)
        Me.lblTempuSonekiShobunKbn.Name = "lblTempuSonekiShobunKbn"
        Me.lblTempuSonekiShobunKbn.Size = New System.Drawing.Size(156, 22)
        Me.lblTempuSonekiShobunKbn.TabIndex = 267
        Me.lblTempuSonekiShobunKbn.Text = "株主（社員）資本等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "変動計算書又は損益金処分表"
        '
        'chkTempuSonekiShobunKbn
        '
        Me.chkTempuSonekiShobunKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkTempuSonekiShobunKbn.Location = New System.Drawing.Point(439, 297)
        Me.chkTempuSonekiShobunKbn.Name = "chkTempuSonekiShobunKbn"
        Me.chkTempuSonekiShobunKbn.Size = New System.Drawing.Size(16, 16)
        Me.chkTempuSonekiShobunKbn.TabIndex = 24
        '
        'txtDohiKbn
        '
        Me.txtDohiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDohiKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDohiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDohiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDohiKbn.Location = New System.Drawing.Point(439, 176)
        Me.txtDohiKbn.MaxLength = 20
        Me.txtDohiKbn.Name = "txtDohiKbn"
        Me.txtDohiKbn.ReadOnly = True
        Me.txtDohiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
