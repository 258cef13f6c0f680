Imports Jalnorex.Pap05.Framework.UI.Util
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Win.Controls

Partial Public Class frmHtsB01

    Inherits frmHtsTreePageBase

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance188 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKasoKeiriKojoZei.Location = New System.Drawing.Point(240, 400)
        Me.txtKasoKeiriKojoZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriKojoZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriKojoZei.Name = "txtKasoKeiriKojoZei"
        Me.txtKasoKeiriKojoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasoKeiriKojoZei.Size = New System.Drawing.Size(126, 21)
        Me.txtKasoKeiriKojoZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZei.TabIndex = 12
        Me.txtKasoKeiriKojoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasoKeiriKojoZei.Value = Nothing
        '
        'txtForeignShotokuKojoGaku
        '
        Me.txtForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearScreen
        Me.txtForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuKojoGaku.Location = New System.Drawing.Point(240, 367)
        Me.txtForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuKojoGaku.Name = "txtForeignShotokuKojoGaku"
        Me.txtForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignShotokuKojoGaku.Size = New System.Drawing.Size(126, 21)
        Me.txtForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuKojoGaku.TabIndex = 11
        Me.txtForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtForeignShotokuKojoGaku.Value = Nothing
        '
        'lblKasoKeiriKojoZei_1
        '
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZei_1.Appearance = Appearance166
        Me.lblKasoKeiriKojoZei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZei_1.JustifyFull = True
        Me.lblKasoKeiriKojoZei_1.JustifyPaddingLeft = 1
        Me.lblKasoKeiriKojoZei_1.JustifyPaddingRight = 1
        Me.lblKasoKeiriKojoZei_1.Location = New System.Drawing.Point(34, 397)
        Me.lblKasoKeiriKojoZei_1.Name = "lblKasoKeiriKojoZei_1"
        Me.lblKasoKeiriKojoZei_1.Size = New System.Drawing.Size(181, 15)
        Me.lblKasoKeiriKojoZei_1.TabIndex = 980
        Me.lblKasoKeiriKojoZei_1.Text = "仮装経理に基づく過大申告の"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine40.Location = New System.Drawing.Point(28, 395)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine40.TabIndex = 980
        Me.JalnorexLine40.TabStop = False
        '
        'lblForeignShotokuKojoGaku_3
        '
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuKojoGaku_3.Appearance = Appearance167
        Me.lblForeignShotokuKojoGaku_3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblForeignShotokuKojoGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuKojoGaku_3.JustifyFull = True
        Me.lblForeignShotokuKojoGaku_3.JustifyPaddingLeft = 1
        Me.lblForeignShotokuKojoGaku_3.JustifyPaddingRight = 1
        Me.lblForeignShotokuKojoGaku_3.Location = New System.Drawing.Point(34, 382)
        Me.lblForeignShotokuKojoGaku_3.Name = "lblForeignShotokuKojoGaku_3"
        Me.lblForeignShotokuKojoGaku_3.Size = New System.Drawing.Size(181, 15)
        Me.lblForeignShotokuKojoGaku_3.TabIndex = 724
        Me.lblForeignShotokuKojoGaku_3.Text = "所得税額等相当額の控除額"
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Flat
        Me.JalnorexLine140.Location = New System.Drawing.Point(28, 424)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine140.TabIndex = 719
        Me.JalnorexLine140.TabStop = False
        '
        'lblKazeiRyuhoZei_2_2
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Top"
        Me.lblKazeiRyuhoZei_2_2.Appearance = Appearance168
        Me.lblKazeiRyuhoZei_2_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiRyuhoZei_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZei_2_2.Location = New System.Drawing.Point(61, 285)
        Me.lblKazeiRyuhoZei_2_2.Name = "lblKazeiRyuhoZei_2_2"
        Me.lblKazeiRyuhoZei_2_2.Size = New System.Drawing.Size(154, 13)
        Me.lblKazeiRyuhoZei_2_2.TabIndex = 718
        Me.lblKazeiRyuhoZei_2_2.Text = "（ 別表三 （一） 「8」 ）"
        '
        'lblKazeiRyuhoGaku_2_2
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Top"
        Me.lblKazeiRyuhoGaku_2_2.Appearance = Appearance169
        Me.lblKazeiRyuhoGaku_2_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiRyuhoGaku_2_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoGaku_2_2.Location = New System.Drawing.Point(61, 239)
        Me.lblKazeiRyuhoGaku_2_2.Name = "lblKazeiRyuhoGaku_2_2"
        Me.lblKazeiRyuhoGaku_2_2.Size = New System.Drawing.Size(154, 13)
        Me.lblKazeiRyuhoGaku_2_2.TabIndex = 717
        Me.lblKazeiRyuhoGaku_2_2.Text = "（ 別表三 （一） 「4」 ）"
        '
        'txtForeignZei
        '
        Me.txtForeignZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearScreen
        Me.txtForeignZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignZei.Location = New System.Drawing.Point(612, 52)
        Me.txtForeignZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignZei.Name = "txtForeignZei"
        Me.txtForeignZei.ReadOnly = True
        Me.txtForeignZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtForeignZei.Size = New System.Drawing.Size(126, 22)
        Me.txtForeignZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignZei.TabIndex = 18
        Me.txtForeignZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtForeignZei.Value = Nothing
        '
        'txtChukanHojinZei
        '
        Me.txtChukanHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearScreen
        Me.txtChukanHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChukanHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChukanHojinZei.Location = New System.Drawing.Point(240, 497)
        Me.txtChukanHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanHojinZei.Name = "txtChukanHojinZei"
        Me.txtChukanHojinZei.ReadOnly = True
        Me.txtChukanHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChukanHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtChukanHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanHojinZei.TabIndex = 15
        Me.txtChukanHojinZei.TabStop = False
        Me.txtChukanHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChukanHojinZei.Value = Nothing
        '
        'lblYokukiKurikoshiKesson_1
        '
        Appearance170.TextVAlignAsString = "Bottom"
        Me.lblYokukiKurikoshiKesson_1.Appearance = Appearance170
        Me.lblYokukiKurikoshiKesson_1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiKesson_1.JustifyFull = True
        Me.lblYokukiKurikoshiKesson_1.Location = New System.Drawing.Point(386, 515)
        Me.lblYokukiKurikoshiKesson_1.Name = "lblYokukiKurikoshiKesson_1"
        Me.lblYokukiKurikoshiKesson_1.Size = New System.Drawing.Size(200, 15)
        Me.lblYokukiKurikoshiKesson_1.TabIndex = 147
        Me.lblYokukiKurikoshiKesson_1.Text = "翌期へ繰り越す欠損金額"
        '
        'lblYokukiKurikoshiKesson_2
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Top"
        Me.lblYokukiKurikoshiKesson_2.Appearance = Appearance171
        Me.lblYokukiKurikoshiKesson_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiKesson_2.Location = New System.Drawing.Point(386, 536)
        Me.lblYokukiKurikoshiKesson_2.Name = "lblYokukiKurikoshiKesson_2"
        Me.lblYokukiKurikoshiKesson_2.Size = New System.Drawing.Size(200, 13)
        Me.lblYokukiKurikoshiKesson_2.TabIndex = 148
        Me.lblYokukiKurikoshiKesson_2.Text = "（ 別表七 （一） 「5の合計」 ）"
        '
        'lblShinkokuKampuGaku
        '
        Me.lblShinkokuKampuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKampuGaku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShinkokuKampuGaku.IsVertical = True
        Me.lblShinkokuKampuGaku.Location = New System.Drawing.Point(387, 191)
        Me.lblShinkokuKampuGaku.Name = "lblShinkokuKampuGaku"
        Me.lblShinkokuKampuGaku.Size = New System.Drawing.Size(21, 163)
        Me.lblShinkokuKampuGaku.TabIndex = 713
        Me.lblShinkokuKampuGaku.TabStop = False
        Me.lblShinkokuKampuGaku.Text = "この申告による還付金額"
        Me.lblShinkokuKampuGaku.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKakuteiHojinZei_3
        '
        Me.lblKakuteiHojinZei_3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_3.JustifyFull = True
        Me.lblKakuteiHojinZei_3.Location = New System.Drawing.Point(34, 552)
        Me.lblKakuteiHojinZei_3.Name = "lblKakuteiHojinZei_3"
        Me.lblKakuteiHojinZei_3.Size = New System.Drawing.Size(64, 11)
        Me.lblKakuteiHojinZei_3.TabIndex = 710
        Me.lblKakuteiHojinZei_3.Text = "（13）－（14）"
        '
        'lblKakuteiHojinZei_7
        '
        Me.lblKakuteiHojinZei_7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_7.JustifyFull = True
        Me.lblKakuteiHojinZei_7.Location = New System.Drawing.Point(106, 552)
        Me.lblKakuteiHojinZei_7.Name = "lblKakuteiHojinZei_7"
        Me.lblKakuteiHojinZei_7.Size = New System.Drawing.Size(98, 11)
        Me.lblKakuteiHojinZei_7.TabIndex = 709
        Me.lblKakuteiHojinZei_7.Text = "場合は、（22）へ記入"
        '
        'lblKakuteiHojinZei_6
        '
        Me.lblKakuteiHojinZei_6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_6.JustifyFull = True
        Me.lblKakuteiHojinZei_6.Location = New System.Drawing.Point(106, 541)
        Me.lblKakuteiHojinZei_6.Name = "lblKakuteiHojinZei_6"
        Me.lblKakuteiHojinZei_6.Size = New System.Drawing.Size(98, 11)
        Me.lblKakuteiHojinZei_6.TabIndex = 708
        Me.lblKakuteiHojinZei_6.Text = "税額とし、マイナスの"
        '
        'lblKakuteiHojinZei_5
        '
        Me.lblKakuteiHojinZei_5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_5.JustifyFull = True
        Me.lblKakuteiHojinZei_5.Location = New System.Drawing.Point(106, 530)
        Me.lblKakuteiHojinZei_5.Name = "lblKakuteiHojinZei_5"
        Me.lblKakuteiHojinZei_5.Size = New System.Drawing.Size(98, 11)
        Me.lblKakuteiHojinZei_5.TabIndex = 706
        Me.lblKakuteiHojinZei_5.Text = "中間申告の場合はその"
        '
        'lblKakuteiHojinZei_2
        '
        Me.lblKakuteiHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_2.JustifyFull = True
        Me.lblKakuteiHojinZei_2.Location = New System.Drawing.Point(34, 541)
        Me.lblKakuteiHojinZei_2.Name = "lblKakuteiHojinZei_2"
        Me.lblKakuteiHojinZei_2.Size = New System.Drawing.Size(64, 11)
        Me.lblKakuteiHojinZei_2.TabIndex = 705
        Me.lblKakuteiHojinZei_2.Text = "法人税額"
        '
        'lblKakuteiHojinZei_1
        '
        Me.lblKakuteiHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKakuteiHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZei_1.JustifyFull = True
        Me.lblKakuteiHojinZei_1.Location = New System.Drawing.Point(34, 530)
        Me.lblKakuteiHojinZei_1.Name = "lblKakuteiHojinZei_1"
        Me.lblKakuteiHojinZei_1.Size = New System.Drawing.Size(64, 11)
        Me.lblKakuteiHojinZei_1.TabIndex = 704
        Me.lblKakuteiHojinZei_1.Text = "差引確定"
        '
        'lblKessonTokiKojoGaku_1
        '
        Appearance172.TextVAlignAsString = "Bottom"
        Me.lblKessonTokiKojoGaku_1.Appearance = Appearance172
        Me.lblKessonTokiKojoGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonTokiKojoGaku_1.JustifyFull = True
        Me.lblKessonTokiKojoGaku_1.JustifyPaddingLeft = 1
        Me.lblKessonTokiKojoGaku_1.JustifyPaddingRight = 1
        Me.lblKessonTokiKojoGaku_1.Location = New System.Drawing.Point(386, 456)
        Me.lblKessonTokiKojoGaku_1.Name = "lblKessonTokiKojoGaku_1"
        Me.lblKessonTokiKojoGaku_1.Size = New System.Drawing.Size(200, 15)
        Me.lblKessonTokiKojoGaku_1.TabIndex = 664
        Me.lblKessonTokiKojoGaku_1.Text = "欠損金等の当期控除額"
        '
        'txtShuseiNofuZeiTenki
        '
        Me.txtShuseiNofuZeiTenki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiTenki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiNofuZeiTenki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearScreen
        Me.txtShuseiNofuZeiTenki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiTenki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuseiNofuZeiTenki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiTenki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiNofuZeiTenki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuseiNofuZeiTenki.Location = New System.Drawing.Point(612, 392)
        Me.txtShuseiNofuZeiTenki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiNofuZeiTenki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiNofuZeiTenki.Name = "txtShuseiNofuZeiTenki"
        Me.txtShuseiNofuZeiTenki.ReadOnly = True
        Me.txtShuseiNofuZeiTenki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuseiNofuZeiTenki.Size = New System.Drawing.Size(126, 21)
        Me.txtShuseiNofuZeiTenki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiTenki.TabIndex = 32
        Me.txtShuseiNofuZeiTenki.TabStop = False
        Me.txtShuseiNofuZeiTenki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShuseiNofuZeiTenki.Value = Nothing
        '
        'lblShotokuGaku_2
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Top"
        Me.lblShotokuGaku_2.Appearance = Appearance173
        Me.lblShotokuGaku_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaku_2.Location = New System.Drawing.Point(30, 28)
        Me.lblShotokuGaku_2.Name = "lblShotokuGaku_2"
        Me.lblShotokuGaku_2.Size = New System.Drawing.Size(181, 15)
        Me.lblShotokuGaku_2.TabIndex = 645
        Me.lblShotokuGaku_2.Text = "（ 別表四　「52 の ①」 ）"
        '
        'lblShotokuGaku_1
        '
        Appearance174.TextVAlignAsString = "Bottom"
        Me.lblShotokuGaku_1.Appearance = Appearance174
        Me.lblShotokuGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuGaku_1.JustifyFull = True
        Me.lblShotokuGaku_1.JustifyPaddingLeft = 1
        Me.lblShotokuGaku_1.JustifyPaddingRight = 1
        Me.lblShotokuGaku_1.Location = New System.Drawing.Point(30, 4)
        Me.lblShotokuGaku_1.Name = "lblShotokuGaku_1"
        Me.lblShotokuGaku_1.Size = New System.Drawing.Size(181, 20)
        Me.lblShotokuGaku_1.TabIndex = 556
        Me.lblShotokuGaku_1.Text = "所得金額又は欠損金額"
        '
        'lblHojinZei_3
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblHojinZei_3.Appearance = Appearance175
        Me.lblHojinZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei_3.Location = New System.Drawing.Point(216, 47)
        Me.lblHojinZei_3.Name = "lblHojinZei_3"
        Me.lblHojinZei_3.Size = New System.Drawing.Size(17, 32)
        Me.lblHojinZei_3.TabIndex = 51
        Me.lblHojinZei_3.Text = "2"
        '
        'lblHojinZei_2
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Top"
        Me.lblHojinZei_2.Appearance = Appearance176
        Me.lblHojinZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei_2.Location = New System.Drawing.Point(30, 66)
        Me.lblHojinZei_2.Name = "lblHojinZei_2"
        Me.lblHojinZei_2.Size = New System.Drawing.Size(181, 13)
        Me.lblHojinZei_2.TabIndex = 558
        Me.lblHojinZei_2.Text = "（48）＋（49）＋（50）"
        '
        'lblHojinZei_1
        '
        Appearance177.TextVAlignAsString = "Bottom"
        Me.lblHojinZei_1.Appearance = Appearance177
        Me.lblHojinZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHojinZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei_1.JustifyFull = True
        Me.lblHojinZei_1.JustifyPaddingLeft = 1
        Me.lblHojinZei_1.JustifyPaddingRight = 1
        Me.lblHojinZei_1.Location = New System.Drawing.Point(30, 48)
        Me.lblHojinZei_1.Name = "lblHojinZei_1"
        Me.lblHojinZei_1.Size = New System.Drawing.Size(181, 15)
        Me.lblHojinZei_1.TabIndex = 557
        Me.lblHojinZei_1.Text = "法人税額"
        '
        'lblHojinZeiSpecialKojo_3
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblHojinZeiSpecialKojo_3.Appearance = Appearance178
        Me.lblHojinZeiSpecialKojo_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiSpecialKojo_3.Location = New System.Drawing.Point(216, 82)
        Me.lblHojinZeiSpecialKojo_3.Name = "lblHojinZeiSpecialKojo_3"
        Me.lblHojinZeiSpecialKojo_3.Size = New System.Drawing.Size(17, 33)
        Me.lblHojinZeiSpecialKojo_3.TabIndex = 50
        Me.lblHojinZeiSpecialKojo_3.Text = "3"
        '
        'lblZeiKojoChokaGakuNo
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblZeiKojoChokaGakuNo.Appearance = Appearance179
        Me.lblZeiKojoChokaGakuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiKojoChokaGakuNo.Location = New System.Drawing.Point(216, 117)
        Me.lblZeiKojoChokaGakuNo.Name = "lblZeiKojoChokaGakuNo"
        Me.lblZeiKojoChokaGakuNo.Size = New System.Drawing.Size(17, 32)
        Me.lblZeiKojoChokaGakuNo.TabIndex = 49
        Me.lblZeiKojoChokaGakuNo.Text = "4"
        '
        'lblKazeiTochiRiekiGaku_2
        '
        Appearance180.TextHAlignAsString = "Center"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblKazeiTochiRiekiGaku_2.Appearance = Appearance180
        Me.lblKazeiTochiRiekiGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTochiRiekiGaku_2.Location = New System.Drawing.Point(216, 153)
        Me.lblKazeiTochiRiekiGaku_2.Name = "lblKazeiTochiRiekiGaku_2"
        Me.lblKazeiTochiRiekiGaku_2.Size = New System.Drawing.Size(17, 31)
        Me.lblKazeiTochiRiekiGaku_2.TabIndex = 53
        Me.lblKazeiTochiRiekiGaku_2.Text = "5"
        '
        'lblKazeiTochiRiekiGaku_1
        '
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblKazeiTochiRiekiGaku_1.Appearance = Appearance181
        Me.lblKazeiTochiRiekiGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTochiRiekiGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTochiRiekiGaku_1.JustifyFull = True
        Me.lblKazeiTochiRiekiGaku_1.JustifyPaddingLeft = 1
        Me.lblKazeiTochiRiekiGaku_1.JustifyPaddingRight = 1
        Me.lblKazeiTochiRiekiGaku_1.Location = New System.Drawing.Point(61, 153)
        Me.lblKazeiTochiRiekiGaku_1.Name = "lblKazeiTochiRiekiGaku_1"
        Me.lblKazeiTochiRiekiGaku_1.Size = New System.Drawing.Size(154, 31)
        Me.lblKazeiTochiRiekiGaku_1.TabIndex = 563
        Me.lblKazeiTochiRiekiGaku_1.Text = "課税土地譲渡利益金額"
        '
        'lblKazeiTochiRiekiZei_3
        '
        Appearance182.TextHAlignAsString = "Center"
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblKazeiTochiRiekiZei_3.Appearance = Appearance182
        Me.lblKazeiTochiRiekiZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTochiRiekiZei_3.Location = New System.Drawing.Point(216, 188)
        Me.lblKazeiTochiRiekiZei_3.Name = "lblKazeiTochiRiekiZei_3"
        Me.lblKazeiTochiRiekiZei_3.Size = New System.Drawing.Size(17, 31)
        Me.lblKazeiTochiRiekiZei_3.TabIndex = 54
        Me.lblKazeiTochiRiekiZei_3.Text = "6"
        '
        'lblKazeiTochiRiekiZei_2
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Top"
        Me.lblKazeiTochiRiekiZei_2.Appearance = Appearance183
        Me.lblKazeiTochiRiekiZei_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTochiRiekiZei_2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTochiRiekiZei_2.Location = New System.Drawing.Point(61, 205)
        Me.lblKazeiTochiRiekiZei_2.Name = "lblKazeiTochiRiekiZei_2"
        Me.lblKazeiTochiRiekiZei_2.Size = New System.Drawing.Size(154, 13)
        Me.lblKazeiTochiRiekiZei_2.TabIndex = 587
        Me.lblKazeiTochiRiekiZei_2.Text = "（62）＋（63）＋（64）"
        '
        'lblKazeiTochiRiekiZei_1
        '
        Appearance184.TextVAlignAsString = "Bottom"
        Me.lblKazeiTochiRiekiZei_1.Appearance = Appearance184
        Me.lblKazeiTochiRiekiZei_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiTochiRiekiZei_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiTochiRiekiZei_1.JustifyFull = True
        Me.lblKazeiTochiRiekiZei_1.JustifyPaddingLeft = 1
        Me.lblKazeiTochiRiekiZei_1.JustifyPaddingRight = 1
        Me.lblKazeiTochiRiekiZei_1.Location = New System.Drawing.Point(61, 190)
        Me.lblKazeiTochiRiekiZei_1.Name = "lblKazeiTochiRiekiZei_1"
        Me.lblKazeiTochiRiekiZei_1.Size = New System.Drawing.Size(154, 15)
        Me.lblKazeiTochiRiekiZei_1.TabIndex = 564
        Me.lblKazeiTochiRiekiZei_1.Text = "同上に対する税額"
        '
        'lblRyuhoKin
        '
        Appearance185.TextHAlignAsString = "Right"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblRyuhoKin.Appearance = Appearance185
        Me.lblRyuhoKin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRyuhoKin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRyuhoKin.Location = New System.Drawing.Point(37, 231)
        Me.lblRyuhoKin.Name = "lblRyuhoKin"
        Me.lblRyuhoKin.Size = New System.Drawing.Size(16, 64)
        Me.lblRyuhoKin.TabIndex = 570
        Me.lblRyuhoKin.Text = "留保金"
        '
        'lblKazeiRyuhoGaku_3
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoGaku_3.Appearance = Appearance186
        Me.lblKazeiRyuhoGaku_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoGaku_3.Location = New System.Drawing.Point(216, 222)
        Me.lblKazeiRyuhoGaku_3.Name = "lblKazeiRyuhoGaku_3"
        Me.lblKazeiRyuhoGaku_3.Size = New System.Drawing.Size(17, 32)
        Me.lblKazeiRyuhoGaku_3.TabIndex = 55
        Me.lblKazeiRyuhoGaku_3.Text = "7"
        '
        'lblKazeiRyuhoGaku_1
        '
        Appearance187.TextVAlignAsString = "Bottom"
        Me.lblKazeiRyuhoGaku_1.Appearance = Appearance187
        Me.lblKazeiRyuhoGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiRyuhoGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoGaku_1.JustifyFull = True
        Me.lblKazeiRyuhoGaku_1.JustifyPaddingLeft = 1
        Me.lblKazeiRyuhoGaku_1.JustifyPaddingRight = 1
        Me.lblKazeiRyuhoGaku_1.Location = New System.Drawing.Point(61, 224)
        Me.lblKazeiRyuhoGaku_1.Name = "lblKazeiRyuhoGaku_1"
        Me.lblKazeiRyuhoGaku_1.Size = New System.Drawing.Size(154, 15)
        Me.lblKazeiRyuhoGaku_1.TabIndex = 574
        Me.lblKazeiRyuhoGaku_1.Text = "課税留保金額"
        '
        'lblKazeiRyuhoZei_3
        '
        Appearance188.TextHAlignAsString = "Center"
        Appearance188.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZei_3.Appearance = Appearance188
        Me.lblKazeiRyuhoZei_3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
