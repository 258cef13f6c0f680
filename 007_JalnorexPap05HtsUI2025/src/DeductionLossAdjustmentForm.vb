Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB07x03
    Inherits frmHtsTreePageBase


#Region "設計ツールからの移動"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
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
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKoseiTokiKojoGakuNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKoseiTokiKojoGakuNo.Appearance = Appearance1
        Me.lblKoseiTokiKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiTokiKojoGakuNo.Location = New System.Drawing.Point(629, 90)
        Me.lblKoseiTokiKojoGakuNo.Name = "lblKoseiTokiKojoGakuNo"
        Me.lblKoseiTokiKojoGakuNo.Size = New System.Drawing.Size(19, 39)
        Me.lblKoseiTokiKojoGakuNo.TabIndex = 59
        Me.lblKoseiTokiKojoGakuNo.Text = "9"
        '
        'lblKoseiKessonGakuNo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonGakuNo.Appearance = Appearance2
        Me.lblKoseiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonGakuNo.Location = New System.Drawing.Point(629, 162)
        Me.lblKoseiKessonGakuNo.Name = "lblKoseiKessonGakuNo"
        Me.lblKoseiKessonGakuNo.Size = New System.Drawing.Size(19, 39)
        Me.lblKoseiKessonGakuNo.TabIndex = 57
        Me.lblKoseiKessonGakuNo.Text = "10"
        '
        'lblKoseiTokiKojoGaku1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKoseiTokiKojoGaku1.Appearance = Appearance3
        Me.lblKoseiTokiKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiTokiKojoGaku1.JustifyFull = True
        Me.lblKoseiTokiKojoGaku1.Location = New System.Drawing.Point(395, 90)
        Me.lblKoseiTokiKojoGaku1.Name = "lblKoseiTokiKojoGaku1"
        Me.lblKoseiTokiKojoGaku1.Size = New System.Drawing.Size(221, 15)
        Me.lblKoseiTokiKojoGaku1.TabIndex = 31
        Me.lblKoseiTokiKojoGaku1.Text = "当期控除額"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(384, 216)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine17.TabIndex = 41
        Me.JalnorexLine17.TabStop = False
        '
        'txtKoseiKurikoshiKessonGaku
        '
        Me.txtKoseiKurikoshiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKurikoshiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiKurikoshiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKurikoshiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKurikoshiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKurikoshiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiKurikoshiKessonGaku.Location = New System.Drawing.Point(656, 26)
        Me.txtKoseiKurikoshiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKurikoshiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKurikoshiKessonGaku.Name = "txtKoseiKurikoshiKessonGaku"
        Me.txtKoseiKurikoshiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiKurikoshiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiKurikoshiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKurikoshiKessonGaku.TabIndex = 5
        Me.txtKoseiKurikoshiKessonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiKurikoshiKessonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiKurikoshiKessonGaku.Value = Nothing
        '
        'lblKoseiKurikoshiKessonGakuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKoseiKurikoshiKessonGakuNo.Appearance = Appearance4
        Me.lblKoseiKurikoshiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKurikoshiKessonGakuNo.Location = New System.Drawing.Point(629, 18)
        Me.lblKoseiKurikoshiKessonGakuNo.Name = "lblKoseiKurikoshiKessonGakuNo"
        Me.lblKoseiKurikoshiKessonGakuNo.Size = New System.Drawing.Size(19, 39)
        Me.lblKoseiKurikoshiKessonGakuNo.TabIndex = 56
        Me.lblKoseiKurikoshiKessonGakuNo.Text = "8"
        '
        'lblKoseiRiekiTotalNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKoseiRiekiTotalNo.Appearance = Appearance5
        Me.lblKoseiRiekiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiRiekiTotalNo.Location = New System.Drawing.Point(215, 323)
        Me.lblKoseiRiekiTotalNo.Name = "lblKoseiRiekiTotalNo"
        Me.lblKoseiRiekiTotalNo.Size = New System.Drawing.Size(19, 43)
        Me.lblKoseiRiekiTotalNo.TabIndex = 55
        Me.lblKoseiRiekiTotalNo.Text = "7"
        '
        'lblKoseiShisanHyokaEkiGaku
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKoseiShisanHyokaEkiGaku.Appearance = Appearance6
        Me.lblKoseiShisanHyokaEkiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShisanHyokaEkiGaku.JustifyFull = True
        Me.lblKoseiShisanHyokaEkiGaku.Location = New System.Drawing.Point(36, 161)
        Me.lblKoseiShisanHyokaEkiGaku.Name = "lblKoseiShisanHyokaEkiGaku"
        Me.lblKoseiShisanHyokaEkiGaku.Size = New System.Drawing.Size(168, 55)
        Me.lblKoseiShisanHyokaEkiGaku.TabIndex = 14
        Me.lblKoseiShisanHyokaEkiGaku.Text = "資産の評価益の総額"
        '
        'lblKoseiShisanHyokaSonGaku
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKoseiShisanHyokaSonGaku.Appearance = Appearance7
        Me.lblKoseiShisanHyokaSonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShisanHyokaSonGaku.JustifyFull = True
        Me.lblKoseiShisanHyokaSonGaku.Location = New System.Drawing.Point(36, 217)
        Me.lblKoseiShisanHyokaSonGaku.Name = "lblKoseiShisanHyokaSonGaku"
        Me.lblKoseiShisanHyokaSonGaku.Size = New System.Drawing.Size(168, 54)
        Me.lblKoseiShisanHyokaSonGaku.TabIndex = 15
        Me.lblKoseiShisanHyokaSonGaku.Text = "資産の評価損の総額"
        '
        'txtKoseiShisanHyokaSonGaku
        '
        Me.txtKoseiShisanHyokaSonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiShisanHyokaSonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiShisanHyokaSonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShisanHyokaSonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShisanHyokaSonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiShisanHyokaSonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShisanHyokaSonGaku.Location = New System.Drawing.Point(241, 233)
        Me.txtKoseiShisanHyokaSonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiShisanHyokaSonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiShisanHyokaSonGaku.Name = "txtKoseiShisanHyokaSonGaku"
        Me.txtKoseiShisanHyokaSonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiShisanHyokaSonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiShisanHyokaSonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShisanHyokaSonGaku.TabIndex = 4
        Me.txtKoseiShisanHyokaSonGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiShisanHyokaSonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiShisanHyokaSonGaku.Value = Nothing
        '
        'lblKoseiShisanHyokaSonGakuNo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKoseiShisanHyokaSonGakuNo.Appearance = Appearance8
        Me.lblKoseiShisanHyokaSonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShisanHyokaSonGakuNo.Location = New System.Drawing.Point(215, 217)
        Me.lblKoseiShisanHyokaSonGakuNo.Name = "lblKoseiShisanHyokaSonGakuNo"
        Me.lblKoseiShisanHyokaSonGakuNo.Size = New System.Drawing.Size(20, 54)
        Me.lblKoseiShisanHyokaSonGakuNo.TabIndex = 52
        Me.lblKoseiShisanHyokaSonGakuNo.Text = "5"
        '
        'txtKoseiShisanHyokaEkiGaku
        '
        Me.txtKoseiShisanHyokaEkiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiShisanHyokaEkiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiShisanHyokaEkiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShisanHyokaEkiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShisanHyokaEkiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiShisanHyokaEkiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShisanHyokaEkiGaku.Location = New System.Drawing.Point(242, 178)
        Me.txtKoseiShisanHyokaEkiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiShisanHyokaEkiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiShisanHyokaEkiGaku.Name = "txtKoseiShisanHyokaEkiGaku"
        Me.txtKoseiShisanHyokaEkiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiShisanHyokaEkiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiShisanHyokaEkiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShisanHyokaEkiGaku.TabIndex = 3
        Me.txtKoseiShisanHyokaEkiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiShisanHyokaEkiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiShisanHyokaEkiGaku.Value = Nothing
        '
        'txtKoseiShizaiTeikyoOtherGaku
        '
        Me.txtKoseiShizaiTeikyoOtherGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiShizaiTeikyoOtherGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiShizaiTeikyoOtherGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShizaiTeikyoOtherGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShizaiTeikyoOtherGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiShizaiTeikyoOtherGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShizaiTeikyoOtherGaku.Location = New System.Drawing.Point(241, 124)
        Me.txtKoseiShizaiTeikyoOtherGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiShizaiTeikyoOtherGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiShizaiTeikyoOtherGaku.Name = "txtKoseiShizaiTeikyoOtherGaku"
        Me.txtKoseiShizaiTeikyoOtherGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiShizaiTeikyoOtherGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiShizaiTeikyoOtherGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShizaiTeikyoOtherGaku.TabIndex = 2
        Me.txtKoseiShizaiTeikyoOtherGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiShizaiTeikyoOtherGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiShizaiTeikyoOtherGaku.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(31, 160)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine12.TabIndex = 35
        Me.JalnorexLine12.TabStop = False
        '
        'lblKoseiKurikoshiKessonGaku2
        '
        Me.lblKoseiKurikoshiKessonGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiKurikoshiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKurikoshiKessonGaku2.JustifyFull = True
        Me.lblKoseiKurikoshiKessonGaku2.Location = New System.Drawing.Point(386, 40)
        Me.lblKoseiKurikoshiKessonGaku2.Name = "lblKoseiKurikoshiKessonGaku2"
        Me.lblKoseiKurikoshiKessonGaku2.Size = New System.Drawing.Size(241, 16)
        Me.lblKoseiKurikoshiKessonGaku2.TabIndex = 26
        Me.lblKoseiKurikoshiKessonGaku2.Text = "事業年度から繰り越された欠損金額"
        '
        'lblKoseiKurikoshiKessonGaku1
        '
        Me.lblKoseiKurikoshiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKurikoshiKessonGaku1.JustifyFull = True
        Me.lblKoseiKurikoshiKessonGaku1.Location = New System.Drawing.Point(386, 19)
        Me.lblKoseiKurikoshiKessonGaku1.Name = "lblKoseiKurikoshiKessonGaku1"
        Me.lblKoseiKurikoshiKessonGaku1.Size = New System.Drawing.Size(241, 16)
        Me.lblKoseiKurikoshiKessonGaku1.TabIndex = 25
        Me.lblKoseiKurikoshiKessonGaku1.Text = "適用年度終了の時における前期以前の"
        '
        'lblKoseiRiekiTotal2
        '
        Me.lblKoseiRiekiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiRiekiTotal2.JustifyFull = True
        Me.lblKoseiRiekiTotal2.Location = New System.Drawing.Point(76, 350)
        Me.lblKoseiRiekiTotal2.Name = "lblKoseiRiekiTotal2"
        Me.lblKoseiRiekiTotal2.Size = New System.Drawing.Size(88, 11)
        Me.lblKoseiRiekiTotal2.TabIndex = 23
        Me.lblKoseiRiekiTotal2.Text = "(1)+(2)+(3)+(6)"
        '
        'lblSaimuMenjoRiekiUchiwake
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblSaimuMenjoRiekiUchiwake.Appearance = Appearance9
        Me.lblSaimuMenjoRiekiUchiwake.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSaimuMenjoRiekiUchiwake.Location = New System.Drawing.Point(1, 24)
        Me.lblSaimuMenjoRiekiUchiwake.Name = "lblSaimuMenjoRiekiUchiwake"
        Me.lblSaimuMenjoRiekiUchiwake.Size = New System.Drawing.Size(30, 320)
        Me.lblSaimuMenjoRiekiUchiwake.TabIndex = 16
        Me.lblSaimuMenjoRiekiUchiwake.Text = "債務免除等による利益の内訳"
        '
        'txtKoseiSashihikiKessonGaku
        '
        Me.txtKoseiSashihikiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiSashihikiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiSashihikiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiSashihikiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiSashihikiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiSashihikiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiSashihikiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiSashihikiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiSashihikiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiSashihikiKessonGaku.Location = New System.Drawing.Point(656, 242)
        Me.txtKoseiSashihikiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiSashihikiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiSashihikiKessonGaku.Name = "txtKoseiSashihikiKessonGaku"
        Me.txtKoseiSashihikiKessonGaku.ReadOnly = True
        Me.txtKoseiSashihikiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiSashihikiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiSashihikiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiSashihikiKessonGaku.TabIndex = 0
        Me.txtKoseiSashihikiKessonGaku.TabStop = False
        Me.txtKoseiSashihikiKessonGaku.Value = Nothing
        '
        'txtKoseiTokiKojoGaku
        '
        Me.txtKoseiTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiTokiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiTokiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiTokiKojoGaku.Location = New System.Drawing.Point(656, 98)
        Me.txtKoseiTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiTokiKojoGaku.Name = "txtKoseiTokiKojoGaku"
        Me.txtKoseiTokiKojoGaku.ReadOnly = True
        Me.txtKoseiTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiTokiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiTokiKojoGaku.TabIndex = 0
        Me.txtKoseiTokiKojoGaku.TabStop = False
        Me.txtKoseiTokiKojoGaku.Value = Nothing
        '
        'txtKoseiKessonGaku
        '
        Me.txtKoseiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoseiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoseiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoseiKessonGaku.Location = New System.Drawing.Point(656, 170)
        Me.txtKoseiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiKessonGaku.Name = "txtKoseiKessonGaku"
        Me.txtKoseiKessonGaku.ReadOnly = True
        Me.txtKoseiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiKessonGaku.TabIndex = 0
        Me.txtKoseiKessonGaku.TabStop = False
        Me.txtKoseiKessonGaku.Value = Nothing
        '
        'lblKoseiJunHyokaEkiGaku3
        '
        Me.lblKoseiJunHyokaEkiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiJunHyokaEkiGaku3.JustifyFull = True
        Me.lblKoseiJunHyokaEkiGaku3.Location = New System.Drawing.Point(64, 307)
        Me.lblKoseiJunHyokaEkiGaku3.Name = "lblKoseiJunHyokaEkiGaku3"
        Me.lblKoseiJunHyokaEkiGaku3.Size = New System.Drawing.Size(112, 11)
        Me.lblKoseiJunHyokaEkiGaku3.TabIndex = 21
        Me.lblKoseiJunHyokaEkiGaku3.Text = "(マイナスの場合は0)"
        '
        'lblKoseiJunHyokaEkiGaku2
        '
        Me.lblKoseiJunHyokaEkiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiJunHyokaEkiGaku2.JustifyFull = True
        Me.lblKoseiJunHyokaEkiGaku2.Location = New System.Drawing.Point(92, 296)
        Me.lblKoseiJunHyokaEkiGaku2.Name = "lblKoseiJunHyokaEkiGaku2"
        Me.lblKoseiJunHyokaEkiGaku2.Size = New System.Drawing.Size(56, 11)
        Me.lblKoseiJunHyokaEkiGaku2.TabIndex = 20
        Me.lblKoseiJunHyokaEkiGaku2.Text = "(4)-(5)"
        '
        'lblKoseiSashihikiKessonGaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKoseiSashihikiKessonGaku2.Appearance = Appearance10
        Me.lblKoseiSashihikiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiSashihikiKessonGaku2.JustifyFull = True
        Me.lblKoseiSashihikiKessonGaku2.Location = New System.Drawing.Point(480, 260)
        Me.lblKoseiSashihikiKessonGaku2.Name = "lblKoseiSashihikiKessonGaku2"
        Me.lblKoseiSashihikiKessonGaku2.Size = New System.Drawing.Size(56, 16)
        Me.lblKoseiSashihikiKessonGaku2.TabIndex = 30
        Me.lblKoseiSashihikiKessonGaku2.Text = "(8)-(10)"
        '
        'lblKoseiSashihikiKessonGakuNo
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKoseiSashihikiKessonGakuNo.Appearance = Appearance11
        Me.lblKoseiSashihikiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiSashihikiKessonGakuNo.Location = New System.Drawing.Point(629, 234)
        Me.lblKoseiSashihikiKessonGakuNo.Name = "lblKoseiSashihikiKessonGakuNo"
        Me.lblKoseiSashihikiKessonGakuNo.Size = New System.Drawing.Size(19, 39)
        Me.lblKoseiSashihikiKessonGakuNo.TabIndex = 58
        Me.lblKoseiSashihikiKessonGakuNo.Text = "11"
        '
        'lblKoseiKessonGaku2
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonGaku2.Appearance = Appearance12
        Me.lblKoseiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonGaku2.JustifyFull = True
        Me.lblKoseiKessonGaku2.Location = New System.Drawing.Point(480, 188)
        Me.lblKoseiKessonGaku2.Name = "lblKoseiKessonGaku2"
        Me.lblKoseiKessonGaku2.Size = New System.Drawing.Size(56, 16)
        Me.lblKoseiKessonGaku2.TabIndex = 28
        Me.lblKoseiKessonGaku2.Text = "(25の計)"
        '
        'lblKoseiKessonGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKoseiKessonGaku1.Appearance = Appearance13
        Me.lblKoseiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiKessonGaku1.JustifyFull = True
        Me.lblKoseiKessonGaku1.Location = New System.Drawing.Point(395, 162)
        Me.lblKoseiKessonGaku1.Name = "lblKoseiKessonGaku1"
        Me.lblKoseiKessonGaku1.Size = New System.Drawing.Size(221, 21)
        Me.lblKoseiKessonGaku1.TabIndex = 27
        Me.lblKoseiKessonGaku1.Text = "欠損金額"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(384, 72)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine40.TabIndex = 39
        Me.JalnorexLine40.TabStop = False
        '
        'lblKoseiShisanHyokaEkiGakuNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKoseiShisanHyokaEkiGakuNo.Appearance = Appearance14
        Me.lblKoseiShisanHyokaEkiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoseiShisanHyokaEkiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShisanHyokaEkiGakuNo.Location = New System.Drawing.Point(215, 161)
        Me.lblKoseiShisanHyokaEkiGakuNo.Name = "lblKoseiShisanHyokaEkiGakuNo"
        Me.lblKoseiShisanHyokaEkiGakuNo.Size = New System.Drawing.Size(20, 55)
        Me.lblKoseiShisanHyokaEkiGakuNo.TabIndex = 51
        Me.lblKoseiShisanHyokaEkiGakuNo.Text = "4"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(31, 216)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(353, 1)
        Me.JalnorexLine22.TabIndex = 36
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(384, -1)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 368)
        Me.JalnorexLine19.TabIndex = 45
        Me.JalnorexLine19.TabStop = False
        '
        'lblKoseiShizaiTeikyoOtherGakuNo
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Appearance = Appearance15
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Location = New System.Drawing.Point(215, 109)
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Name = "lblKoseiShizaiTeikyoOtherGakuNo"
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Size = New System.Drawing.Size(20, 51)
        Me.lblKoseiShizaiTeikyoOtherGakuNo.TabIndex = 50
        Me.lblKoseiShizaiTeikyoOtherGakuNo.Text = "3"
        '
        'txtKoseiShizaiTeikyoGaku
        '
        Me.txtKoseiShizaiTeikyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoseiShizaiTeikyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtKoseiShizaiTeikyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShizaiTeikyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShizaiTeikyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoseiShizaiTeikyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoseiShizaiTeikyoGaku.Location = New System.Drawing.Point(241, 72)
        Me.txtKoseiShizaiTeikyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoseiShizaiTeikyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoseiShizaiTeikyoGaku.Name = "txtKoseiShizaiTeikyoGaku"
        Me.txtKoseiShizaiTeikyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.ShowDropDown, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoseiShizaiTeikyoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoseiShizaiTeikyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoseiShizaiTeikyoGaku.TabIndex = 1
        Me.txtKoseiShizaiTeikyoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoseiShizaiTeikyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKoseiShizaiTeikyoGaku.Value = Nothing
    End Sub

#End Region

End Class
