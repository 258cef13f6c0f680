Option Explicit On
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' VS Windows Form デザイナで必要です。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokiRyuhoZenkiHaito4
        '
        Me.lblTokiRyuhoZenkiHaito4.Name = "lblTokiRyuhoZenkiHaito4"
        Me.lblTokiRyuhoZenkiHaito4.Size = New System.Drawing.Size(199, 20)
        Me.lblTokiRyuhoZenkiHaito4.TabIndex = 905
        Me.lblTokiRyuhoZenkiHaito4.Text = "(通算法人間配当等の額を除く。)"
        '
        'lblOtherHojinChoboGenzangaku1
        '
        Me.lblOtherHojinChoboGenzangaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHojinChoboGenzangaku1.Location = New System.Drawing.Point(27, 886)
        Me.lblOtherHojinChoboGenzangaku1.Name = "lblOtherHojinChoboGenzangaku1"
        Me.lblOtherHojinChoboGenzangaku1.Size = New System.Drawing.Size(196, 38)
        Me.lblOtherHojinChoboGenzangaku1.TabIndex = 904
        Me.lblOtherHojinChoboGenzangaku1.Text = "他の法人の株式又は出資の基準時の直前における帳簿価額から減算される金額"
        '
        'lblRenketsuHonjinHaitoTokiUketorigaku1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Appearance = Appearance1
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.JustifyFull = True
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Location = New System.Drawing.Point(25, 835)
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Name = "lblRenketsuHonjinHaitoTokiUketorigaku1"
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Size = New System.Drawing.Size(198, 41)
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.TabIndex = 903
        Me.lblRenketsuHonjinHaitoTokiUketorigaku1.Text = "通算法人の留保金控除額"
        '
        'lblRenketsuHonjinHaitoTokiShiharaigaku1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Appearance = Appearance6
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.JustifyFull = True
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Location = New System.Drawing.Point(25, 785)
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Name = "lblRenketsuHonjinHaitoTokiShiharaigaku1"
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Size = New System.Drawing.Size(198, 37)
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.TabIndex = 902
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku1.Text = "通算法人の留保金加算額"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine10.Location = New System.Drawing.Point(25, 945)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine10.TabIndex = 901
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine9.Location = New System.Drawing.Point(25, 879)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine9.TabIndex = 900
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine7.Location = New System.Drawing.Point(25, 828)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine7.TabIndex = 899
        Me.JalnorexLine7.TabStop = False
        '
        'txtToukiJuminZeiRate2
        '
        Me.txtToukiJuminZeiRate2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJuminZeiRate2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiJuminZeiRate2.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtToukiJuminZeiRate2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtToukiJuminZeiRate2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToukiJuminZeiRate2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtToukiJuminZeiRate2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtToukiJuminZeiRate2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiJuminZeiRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToukiJuminZeiRate2.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.txtToukiJuminZeiRate2.Location = New System.Drawing.Point(519, 926)
        Me.txtToukiJuminZeiRate2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiJuminZeiRate2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiJuminZeiRate2.Name = "txtToukiJuminZeiRate2"
        Me.txtToukiJuminZeiRate2.ReadOnly = True
        Me.txtToukiJuminZeiRate2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
        Me.txtToukiJuminZeiRate2.Size = New System.Drawing.Size(37, 16)
        Me.txtToukiJuminZeiRate2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtToukiJuminZeiRate2.TabIndex = 30
        Me.txtToukiJuminZeiRate2.TabStop = False
        Me.txtToukiJuminZeiRate2.Value = Nothing
        '
        'lblToukiHojinZei2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Top"
        Me.lblToukiHojinZei2.Appearance = Appearance2
        Me.lblToukiHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiHojinZei2.Location = New System.Drawing.Point(25, 579)
        Me.lblToukiHojinZei2.Name = "lblToukiHojinZei2"
        Me.lblToukiHojinZei2.Size = New System.Drawing.Size(199, 20)
        Me.lblToukiHojinZei2.TabIndex = 841
        Me.lblToukiHojinZei2.Text = "(マイナスの場合は0)"
        '
        'lblEn2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance3
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(800, 342)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2.TabIndex = 898
        Me.lblEn2.Text = "円"
        '
        'txtSashihikiTokiJuminzei2
        '
        Me.txtSashihikiTokiJuminzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiJuminzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokiJuminzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtSashihikiTokiJuminzei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokiJuminzei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiJuminzei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokiJuminzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTokiJuminzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiJuminzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokiJuminzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTokiJuminzei2.Location = New System.Drawing.Point(676, 1058)
        Me.txtSashihikiTokiJuminzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokiJuminzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokiJuminzei2.Name = "txtSashihikiTokiJuminzei2"
        Me.txtSashihikiTokiJuminzei2.ReadOnly = True
        Me.txtSashihikiTokiJuminzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
        Me.txtSashihikiTokiJuminzei2.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiTokiJuminzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiJuminzei2.TabIndex = 33
        Me.txtSashihikiTokiJuminzei2.TabStop = False
        Me.txtSashihikiTokiJuminzei2.Value = Nothing
        '
        'txtJuminzeiKojoGaku
        '
        Me.txtJuminzeiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJuminzeiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJuminzeiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtJuminzeiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJuminzeiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJuminzeiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJuminzeiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJuminzeiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJuminzeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJuminzeiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJuminzeiKojoGaku.Location = New System.Drawing.Point(676, 985)
        Me.txtJuminzeiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJuminzeiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJuminzeiKojoGaku.Name = "txtJuminzeiKojoGaku"
        Me.txtJuminzeiKojoGaku.ReadOnly = True
        Me.txtJuminzeiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
        Me.txtJuminzeiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtJuminzeiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJuminzeiKojoGaku.TabIndex = 32
        Me.txtJuminzeiKojoGaku.TabStop = False
        Me.txtJuminzeiKojoGaku.Value = Nothing
        '
        'txtChoseiChihoZeiKojoGaku
        '
        Me.txtChoseiChihoZeiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiChihoZeiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiChihoZeiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtChoseiChihoZeiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiChihoZeiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiChihoZeiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiChihoZeiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseiChihoZeiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiChihoZeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiChihoZeiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChoseiChihoZeiKojoGaku.Location = New System.Drawing.Point(676, 905)
        Me.txtChoseiChihoZeiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiChihoZeiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiChihoZeiKojoGaku.Name = "txtChoseiChihoZeiKojoGaku"
        Me.txtChoseiChihoZeiKojoGaku.ReadOnly = True
        Me.txtChoseiChihoZeiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
        Me.txtChoseiChihoZeiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtChoseiChihoZeiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiChihoZeiKojoGaku.TabIndex = 31
        Me.txtChoseiChihoZeiKojoGaku.TabStop = False
        Me.txtChoseiChihoZeiKojoGaku.Value = Nothing
        '
        'txtTokuteiKifukinKojoGaku
        '
        Me.txtTokuteiKifukinKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKifukinKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtTokuteiKifukinKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifukinKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifukinKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKifukinKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokuteiKifukinKojoGaku.Location = New System.Drawing.Point(676, 825)
        Me.txtTokuteiKifukinKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKifukinKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKifukinKojoGaku.Name = "txtTokuteiKifukinKojoGaku"
        Me.txtTokuteiKifukinKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
        Me.txtTokuteiKifukinKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokuteiKifukinKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKifukinKojoGaku.TabIndex = 29
        Me.txtTokuteiKifukinKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTokuteiKifukinKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokuteiKifukinKojoGaku.Value = Nothing
        '
        'lblSashihikiTokiJuminzei2_2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Top"
        Me.lblSashihikiTokiJuminzei2_2.Appearance = Appearance4
        Me.lblSashihikiTokiJuminzei2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei2_2.Location = New System.Drawing.Point(441, 1075)
        Me.lblSashihikiTokiJuminzei2_2.Name = "lblSashihikiTokiJuminzei2_2"
        Me.lblSashihikiTokiJuminzei2_2.Size = New System.Drawing.Size(180, 20)
        Me.lblSashihikiTokiJuminzei2_2.TabIndex = 897
        Me.lblSashihikiTokiJuminzei2_2.Text = "(24) - (27)"
        '
        'lblSashihikiTokiJuminzei2_1
        '
        Appearance5.TextVAlignAsString = "Bottom"
        Me.lblSashihikiTokiJuminzei2_1.Appearance = Appearance5
        Me.lblSashihikiTokiJuminzei2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei2_1.JustifyFull = True
        Me.lblSashihikiTokiJuminzei2_1.JustifyPaddingLeft = 5
        Me.lblSashihikiTokiJuminzei2_1.JustifyPaddingRight = 5
        Me.lblSashihikiTokiJuminzei2_1.Location = New System.Drawing.Point(441, 1047)
        Me.lblSashihikiTokiJuminzei2_1.Name = "lblSashihikiTokiJuminzei2_1"
        Me.lblSashihikiTokiJuminzei2_1.Size = New System.Drawing.Size(180, 24)
        Me.lblSashihikiTokiJuminzei2_1.TabIndex = 896
        Me.lblSashihikiTokiJuminzei2_1.Text = "住民税額"
        '
        'lblSashihikiTokiJuminzei2_3
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokiJuminzei2_3.Appearance = Appearance9
        Me.lblSashihikiTokiJuminzei2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei2_3.Location = New System.Drawing.Point(650, 1058)
        Me.lblSashihikiTokiJuminzei2_3.Name = "lblSashihikiTokiJuminzei2_3"
        Me.lblSashihikiTokiJuminzei2_3.Size = New System.Drawing.Size(18, 20)
        Me.lblSashihikiTokiJuminzei2_3.TabIndex = 895
        Me.lblSashihikiTokiJuminzei2_3.Text = "28"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine59.Location = New System.Drawing.Point(441, 793)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(1, 239)
        Me.JalnorexLine59.TabIndex = 875
        Me.JalnorexLine59.TabStop = False
        '
        'lblJuminzeiKojoGaku3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblJuminzeiKojoGaku3.Appearance = Appearance10
        Me.lblJuminzeiKojoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJuminzeiKojoGaku3.Location = New System.Drawing.Point(650, 985)
        Me.lblJuminzeiKojoGaku3.Name = "lblJuminzeiKojoGaku3"
        Me.lblJuminzeiKojoGaku3.Size = New System.Drawing.Size(18, 22)
        Me.lblJuminzeiKojoGaku3.TabIndex = 892
        Me.lblJuminzeiKojoGaku3.Text = "27"
        '
        'lblChoseiChihoZeiKojoGaku5
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblChoseiChihoZeiKojoGaku5.Appearance = Appearance11
        Me.lblChoseiChihoZeiKojoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiChihoZeiKojoGaku5.Location = New System.Drawing.Point(650, 905)
        Me.lblChoseiChihoZeiKojoGaku5.Name = "lblChoseiChihoZeiKojoGaku5"
        Me.lblChoseiChihoZeiKojoGaku5.Size = New System.Drawing.Size(18, 22)
        Me.lblChoseiChihoZeiKojoGaku5.TabIndex = 891
        Me.lblChoseiChihoZeiKojoGaku5.Text = "26"
        '
        'lblTokuteiKifukinKojoGaku4
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifukinKojoGaku4.Appearance = Appearance12
        Me.lblTokuteiKifukinKojoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifukinKojoGaku4.Location = New System.Drawing.Point(650, 825)
        Me.lblTokuteiKifukinKojoGaku4.Name = "lblTokuteiKifukinKojoGaku4"
        Me.lblTokuteiKifukinKojoGaku4.Size = New System.Drawing.Size(18, 22)
        Me.lblTokuteiKifukinKojoGaku4.TabIndex = 890
        Me.lblTokuteiKifukinKojoGaku4.Text = "25"
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine66.Location = New System.Drawing.Point(583, 936)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine66.TabIndex = 889
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopRight
        Me.JalnorexLine65.Location = New System.Drawing.Point(583, 912)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine65.TabIndex = 888
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine64.Location = New System.Drawing.Point(586, 915)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 22)
        Me.JalnorexLine64.TabIndex = 887
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopRight
        Me.JalnorexLine63.Location = New System.Drawing.Point(462, 936)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine63.TabIndex = 885
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomRight
        Me.JalnorexLine62.Location = New System.Drawing.Point(462, 912)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(3, 3)
        Me.JalnorexLine62.TabIndex = 884
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine61.Location = New System.Drawing.Point(462, 915)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 22)
        Me.JalnorexLine61.TabIndex = 883
        Me.JalnorexLine61.TabStop = False
        '
        'lblChoseiChihoZeiKojoGaku1
        '
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblChoseiChihoZeiKojoGaku1.Appearance = Appearance13
        Me.lblChoseiChihoZeiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiChihoZeiKojoGaku1.JustifyFull = True
        Me.lblChoseiChihoZeiKojoGaku1.JustifyPaddingLeft = 1
        Me.lblChoseiChihoZeiKojoGaku1.JustifyPaddingRight = 1
        Me.lblChoseiChihoZeiKojoGaku1.Location = New System.Drawing.Point(457, 891)
        Me.lblChoseiChihoZeiKojoGaku1.Name = "lblChoseiChihoZeiKojoGaku1"
        Me.lblChoseiChihoZeiKojoGaku1.Size = New System.Drawing.Size(176, 18)
        Me.lblChoseiChihoZeiKojoGaku1.TabIndex = 880
        Me.lblChoseiChihoZeiKojoGaku1.Text = "調整地方税額に係る控除額"
        '
        'lblTokuteiKifukinKojoGaku2
        '
        Appearance14.TextVAlignAsString = "Top"
        Me.lblTokuteiKifukinKojoGaku2.Appearance = Appearance14
        Me.lblTokuteiKifukinKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifukinKojoGaku2.JustifyFull = True
        Me.lblTokuteiKifukinKojoGaku2.JustifyPaddingLeft = 1
        Me.lblTokuteiKifukinKojoGaku2.JustifyPaddingRight = 1
        Me.lblTokuteiKifukinKojoGaku2.Location = New System.Drawing.Point(457, 828)
        Me.lblTokuteiKifukinKojoGaku2.Name = "lblTokuteiKifukinKojoGaku2"
        Me.lblTokuteiKifukinKojoGaku2.Size = New System.Drawing.Size(176, 18)
        Me.lblTokuteiKifukinKojoGaku2.TabIndex = 878
        Me.lblTokuteiKifukinKojoGaku2.Text = "合計額に係る控除額"
        '
        'lblTokuteiKifukinKojoGaku1
        '
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblTokuteiKifukinKojoGaku1.Appearance = Appearance15
        Me.lblTokuteiKifukinKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifukinKojoGaku1.JustifyFull = True
        Me.lblTokuteiKifukinKojoGaku1.JustifyPaddingLeft = 1
        Me.lblTokuteiKifukinKojoGaku1.JustifyPaddingRight = 1
        Me.lblTokuteiKifukinKojoGaku1.Location = New System.Drawing.Point(457, 805)
        Me.lblTokuteiKifukinKojoGaku1.Name = "lblTokuteiKifukinKojoGaku1"
        Me.lblTokuteiKifukinKojoGaku1.Size = New System.Drawing.Size(176, 18)
        Me.lblTokuteiKifukinKojoGaku1.TabIndex = 877
        Me.lblTokuteiKifukinKojoGaku1.Text = "特定寄附金の額の"
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dot
        Me.JalnorexLine58.Location = New System.Drawing.Point(441, 336)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine58.TabIndex = 867
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine60.Location = New System.Drawing.Point(441, 959)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(381, 1)
        Me.JalnorexLine60.TabIndex = 876
        Me.JalnorexLine60.TabStop = False
        '
        'lblTokuteiKifukin
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblTokuteiKifukin.Appearance = Appearance16
        Me.lblTokuteiKifukin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiKifukin.Location = New System.Drawing.Point(422, 797)
        Me.lblTokuteiKifukin.Name = "lblTokuteiKifukin"
        Me.lblTokuteiKifukin.Size = New System.Drawing.Size(16, 228)
        Me.lblTokuteiKifukin.TabIndex = 874
        Me.lblTokuteiKifukin.Text = "特定寄附金を支出した場合"
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine54.Location = New System.Drawing.Point(441, 874)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(381, 1)
        Me.JalnorexLine54.TabIndex = 873
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single1
        Me.JalnorexLine51.Location = New System.Drawing.Point(417, 793)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(405, 1)
        Me.JalnorexLine51.TabIndex = 872
        Me.JalnorexLine51.TabStop = False
        '
        'lblChushoKigyoTokiBasicHojinZei1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblChushoKigyoTokiBasicHojinZei1.Appearance = Appearance7
        Me.lblChushoKigyoTokiBasicHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKigyoTokiBasicHojinZei1.JustifyFull = True
        Me.lblChushoKigyoTokiBasicHojinZei1.Location = New System.Drawing.Point(461, 529)
        Me.lblChushoKigyoTokiBasicHojinZei1.Name = "lblChushoKigyoTokiBasicHojinZei1"
        Me.lblChushoKigyoTokiBasicHojinZei1.Size = New System.Drawing.Size(162, 190)
        Me.lblChushoKigyoTokiBasicHojinZei1.TabIndex = 869
        Me.lblChushoKigyoTokiBasicHojinZei1.Text = "中小企業者等"
        '
        'lblToukiBasicHojinZei1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblToukiBasicHojinZei1.Appearance = Appearance8
        Me.lblToukiBasicHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiBasicHojinZei1.JustifyFull = True
        Me.lblToukiBasicHojinZei1.Location = New System.Drawing.Point(461, 337)
        Me.lblToukiBasicHojinZei1.Name = "lblToukiBasicHojinZei1"
        Me.lblToukiBasicHojinZei1.Size = New System.Drawing.Size(162, 188)
        Me.lblToukiBasicHojinZei1.TabIndex = 862
        Me.lblToukiBasicHojinZei1.Text = "中小企業者等以外の法人"
        '
        'txtChushoKigyoTokiBasicHojinZei
        '
        Me.txtChushoKigyoTokiBasicHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChushoKigyoTokiBasicHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKigyoTokiBasicHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ReverseRoll
        Me.txtChushoKigyoTokiBasicHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKigyoTokiBasicHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.LeftOrTop, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKigyoTokiBasicHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKigyoTokiBasicHojinZei.Location = New System.Drawing.Point(676, 618)
        Me.txtChushoKigyoTokiBasicHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKigyoTokiBasicHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKigyoTokiBasicHojinZei.Name = "txtChushoKigyoTokiBasicHojinZei"
        Me.txtChushoKigyoTokiBasicHojinZei.ReadOnly = True
        Me.txtChushoKigyoTokiBasicHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.Plus, GrapeCity.Win.Input.KeyActions.NextInput, GrapeCity.Win.Input.KeyActions.NextInputReverse})
    End Sub

End Class
