Partial Public Class frmHtsC06x05x06x03
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TabIndex = 3
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(0, 213)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine102.TabIndex = 2421
        Me.JalnorexLine102.TabStop = False
        '
        'lblKoyoshaKyuyoShikyuZokaGakuNo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Appearance = Appearance1
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Location = New System.Drawing.Point(250, 153)
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Name = "lblKoyoshaKyuyoShikyuZokaGakuNo"
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.TabIndex = 2420
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Text = "⑩"
        '
        'lblKojoNewKoyoshaKyuyoGakuNo
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Appearance = Appearance53
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(660, 216)
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Name = "lblKojoNewKoyoshaKyuyoGakuNo"
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKojoNewKoyoshaKyuyoGakuNo.TabIndex = 2419
        Me.lblKojoNewKoyoshaKyuyoGakuNo.Text = "⑮"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGakuNo
        '
        Appearance54.TextHAlignAsString = "Center"
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Appearance = Appearance54
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Location = New System.Drawing.Point(660, 154)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGakuNo"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.TabIndex = 2418
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGakuNo.Text = "⑭"
        '
        'txtKoyoshaKyuyoGaku
        '
        Me.txtKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoGaku.Location = New System.Drawing.Point(278, 49)
        Me.txtKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoGaku.Name = "txtKoyoshaKyuyoGaku"
        Me.txtKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoGaku.TabIndex = 1
        Me.txtKoyoshaKyuyoGaku.TabStop = False
        Me.txtKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblKoyoshaKyuyoGaku2
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGaku2.Appearance = Appearance55
        Me.lblKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(2, 60)
        Me.lblKoyoshaKyuyoGaku2.Name = "lblKoyoshaKyuyoGaku2"
        Me.lblKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoGaku2.TabIndex = 2417
        Me.lblKoyoshaKyuyoGaku2.Text = "⑲"
        '
        'lblKoyoshaKyuyoGaku1
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGaku1.Appearance = Appearance56
        Me.lblKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(2, 40)
        Me.lblKoyoshaKyuyoGaku1.Name = "lblKoyoshaKyuyoGaku1"
        Me.lblKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaKyuyoGaku1.TabIndex = 2416
        Me.lblKoyoshaKyuyoGaku1.Text = "雇用者給与等支給額"
        '
        'lblChoseiHikakuKoyoshaKyuyoGaku1
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Appearance = Appearance57
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(412, 98)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Name = "lblChoseiHikakuKoyoshaKyuyoGaku1"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.TabIndex = 2413
        Me.lblChoseiHikakuKoyoshaKyuyoGaku1.Text = "調整比較雇用者給与等支給額"
        '
        'lblChoseiHikakuKoyoshaKyuyoGakuNo
        '
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Appearance = Appearance58
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(660, 90)
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Name = "lblChoseiHikakuKoyoshaKyuyoGakuNo"
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.TabIndex = 2412
        Me.lblChoseiHikakuKoyoshaKyuyoGakuNo.Text = "⑬"
        '
        'lblChoseiKoyoshaKyuyoGakuYen
        '
        Me.lblChoseiKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Appearance = Appearance59
        Me.lblChoseiKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(801, 30)
        Me.lblChoseiKoyoshaKyuyoGakuYen.Name = "lblChoseiKoyoshaKyuyoGakuYen"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblChoseiKoyoshaKyuyoGakuYen.TabIndex = 2411
        Me.lblChoseiKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKojoTaishoKoyosha
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoKoyosha.Appearance = Appearance60
        Me.lblKojoTaishoKoyosha.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoKoyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKoyosha.JustifyFull = True
        Me.lblKojoTaishoKoyosha.Location = New System.Drawing.Point(110, 1)
        Me.lblKojoTaishoKoyosha.Name = "lblKojoTaishoKoyosha"
        Me.lblKojoTaishoKoyosha.Size = New System.Drawing.Size(600, 26)
        Me.lblKojoTaishoKoyosha.TabIndex = 2264
        Me.lblKojoTaishoKoyosha.Text = "控除対象雇用者給与等支給増加額の計算"
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 151)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine93.TabIndex = 2257
        Me.JalnorexLine93.TabStop = False
        '
        'txtChoseiKoyoshaKyuyoGaku
        '
        Me.txtChoseiKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtChoseiKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoGaku.Location = New System.Drawing.Point(686, 49)
        Me.txtChoseiKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKoyoshaKyuyoGaku.Name = "txtChoseiKoyoshaKyuyoGaku"
        Me.txtChoseiKoyoshaKyuyoGaku.ReadOnly = True
        Me.txtChoseiKoyoshaKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtChoseiKoyoshaKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiKoyoshaKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKoyoshaKyuyoGaku.TabIndex = 5
        Me.txtChoseiKoyoshaKyuyoGaku.TabStop = False
        Me.txtChoseiKoyoshaKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKoyoshaKyuyoGaku.Value = Nothing
        '
        'lblChoseiKoyoshaKyuyoGaku1
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGaku1.Appearance = Appearance61
        Me.lblChoseiKoyoshaKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGaku1.JustifyFull = True
        Me.lblChoseiKoyoshaKyuyoGaku1.Location = New System.Drawing.Point(412, 36)
        Me.lblChoseiKoyoshaKyuyoGaku1.Name = "lblChoseiKoyoshaKyuyoGaku1"
        Me.lblChoseiKoyoshaKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblChoseiKoyoshaKyuyoGaku1.TabIndex = 1326
        Me.lblChoseiKoyoshaKyuyoGaku1.Text = "調整雇用者給与等支給額"
        '
        'lblKoyoshaHikakkuKyuyoGaku1
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblKoyoshaHikakkuKyuyoGaku1.Appearance = Appearance62
        Me.lblKoyoshaHikakkuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaHikakkuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaHikakkuKyuyoGaku1.JustifyFull = True
        Me.lblKoyoshaHikakkuKyuyoGaku1.Location = New System.Drawing.Point(2, 102)
        Me.lblKoyoshaHikakkuKyuyoGaku1.Name = "lblKoyoshaHikakkuKyuyoGaku1"
        Me.lblKoyoshaHikakkuKyuyoGaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblKoyoshaHikakkuKyuyoGaku1.TabIndex = 1322
        Me.lblKoyoshaHikakkuKyuyoGaku1.Text = "比較雇用者給与等支給額"
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine95.Location = New System.Drawing.Point(680, 27)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine95.TabIndex = 1319
        Me.JalnorexLine95.TabStop = False
        '
        'lblChoseiKoyoshaKyuyoGakuNo
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Appearance = Appearance63
        Me.lblChoseiKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(660, 29)
        Me.lblChoseiKoyoshaKyuyoGakuNo.Name = "lblChoseiKoyoshaKyuyoGakuNo"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblChoseiKoyoshaKyuyoGakuNo.TabIndex = 1317
        Me.lblChoseiKoyoshaKyuyoGakuNo.Text = "⑫"
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.Location = New System.Drawing.Point(658, 27)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine96.TabIndex = 1313
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine97
        '
        Me.JalnorexLine97.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine97.Location = New System.Drawing.Point(410, 27)
        Me.JalnorexLine97.Name = "JalnorexLine97"
        Me.JalnorexLine97.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine97.TabIndex = 1310
        Me.JalnorexLine97.TabStop = False
        '
        'JalnorexLine98
        '
        Me.JalnorexLine98.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine98.Location = New System.Drawing.Point(270, 27)
        Me.JalnorexLine98.Name = "JalnorexLine98"
        Me.JalnorexLine98.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine98.TabIndex = 1237
        Me.JalnorexLine98.TabStop = False
        '
        'JalnorexLine99
        '
        Me.JalnorexLine99.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine99.Location = New System.Drawing.Point(0, 89)
        Me.JalnorexLine99.Name = "JalnorexLine99"
        Me.JalnorexLine99.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine99.TabIndex = 1246
        Me.JalnorexLine99.TabStop = False
        '
        'txtKoyoshaHikakkuKyuyoGaku
        '
        Me.txtKoyoshaHikakkuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaHikakkuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaHikakkuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKoyoshaHikakkuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaHikakkuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaHikakkuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaHikakkuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaHikakkuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaHikakkuKyuyoGaku.Location = New System.Drawing.Point(278, 110)
        Me.txtKoyoshaHikakkuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaHikakkuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaHikakkuKyuyoGaku.Name = "txtKoyoshaHikakkuKyuyoGaku"
        Me.txtKoyoshaHikakkuKyuyoGaku.ReadOnly = True
        Me.txtKoyoshaHikakkuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKoyoshaHikakkuKyuyoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaHikakkuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaHikakkuKyuyoGaku.TabIndex = 2
        Me.txtKoyoshaHikakkuKyuyoGaku.TabStop = False
        Me.txtKoyoshaHikakkuKyuyoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaHikakkuKyuyoGaku.Value = Nothing
        '
        'lblKoyoshaKyuyoGakuYen
        '
        Me.lblKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGakuYen.Appearance = Appearance64
        Me.lblKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(393, 30)
        Me.lblKoyoshaKyuyoGakuYen.Name = "lblKoyoshaKyuyoGakuYen"
        Me.lblKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblKoyoshaKyuyoGakuYen.TabIndex = 0
        Me.lblKoyoshaKyuyoGakuYen.Text = "円"
        '
        'lblKoyoshaHikakkuKyuyoGakuNo
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Appearance = Appearance65
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Location = New System.Drawing.Point(250, 90)
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Name = "lblKoyoshaHikakkuKyuyoGakuNo"
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaHikakkuKyuyoGakuNo.TabIndex = 0
        Me.lblKoyoshaHikakkuKyuyoGakuNo.Text = "⑨"
        '
        'lblKoyoshaKyuyoGakuNo
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoGakuNo.Appearance = Appearance66
        Me.lblKoyoshaKyuyoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(250, 29)
        Me.lblKoyoshaKyuyoGakuNo.Name = "lblKoyoshaKyuyoGakuNo"
        Me.lblKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 60)
        Me.lblKoyoshaKyuyoGakuNo.TabIndex = 0
        Me.lblKoyoshaKyuyoGakuNo.Text = "⑧"
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine100.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine100.TabIndex = 1247
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine101.Location = New System.Drawing.Point(248, 27)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(1, 250)
        Me.JalnorexLine101.TabIndex = 1238
        Me.JalnorexLine101.TabStop = False
        '
        'pnlTop
        '
        Me.pnlTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTop.Controls.Add(Me.txtKimatsuJughoinSu)
        Me.pnlTop.Controls.Add(Me.txtTekiyoKahiKbn)
        Me.pnlTop.Controls.Add(Me.chkMultiStakeHolderKbn)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSuNin)
        Me.pnlTop.Controls.Add(Me.txtKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGaku)
        Me.pnlTop.Controls.Add(Me.lblTekiyoKahiKbn)
        Me.pnlTop.Controls.Add(Me.JalnorexLine63)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSu)
        Me.pnlTop.Controls.Add(Me.JalnorexLine87)
        Me.pnlTop.Controls.Add(Me.lblTekiyoKahiKbnNo)
        Me.pnlTop.Controls.Add(Me.JalnorexLine88)
        Me.pnlTop.Controls.Add(Me.JalnorexLine89)
        Me.pnlTop.Controls.Add(Me.JalnorexLine90)
        Me.pnlTop.Controls.Add(Me.JalnorexLine91)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuYen)
        Me.pnlTop.Controls.Add(Me.lblKimatsuJughoinSuNo)
        Me.pnlTop.Controls.Add(Me.lblKimatsuShihonkinGakuNo)
        Me.pnlTop.Controls.Add(Me.JalnorexLine94)
        Me.pnlTop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTop.Location = New System.Drawing.Point(1, 1)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(820, 79)
        Me.pnlTop.TabIndex = 1
        Me.pnlTop.TabStop = True
        '
        'txtKimatsuJughoinSu
        '
        Me.txtKimatsuJughoinSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuJughoinSu.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKimatsuJughoinSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuJughoinSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJughoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuJughoinSu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuJughoinSu.Location = New System.Drawing.Point(278, 55)
        Me.txtKimatsuJughoinSu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatsuJughoinSu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatsuJughoinSu.Name = "txtKimatsuJughoinSu"
        Me.txtKimatsuJughoinSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKimatsuJughoinSu.Size = New System.Drawing.Size(126, 20)
        Me.txtKimatsuJughoinSu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuJughoinSu.TabIndex = 2
        Me.txtKimatsuJughoinSu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuJughoinSu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKimatsuJughoinSu.Value = Nothing
        '
        'txtTekiyoKahiKbn
        '
        Me.txtTekiyoKahiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKahiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKahiKbn.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTekiyoKahiKbn.Location = New System.Drawing.Point(730, 29)
        Me.txtTekiyoKahiKbn.Name = "txtTekiyoKahiKbn"
        Me.txtTekiyoKahiKbn.ReadOnly = True
        Me.txtTekiyoKahiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtTekiyoKahiKbn.Size = New System.Drawing.Size(40, 20)
        Me.txtTekiyoKahiKbn.TabIndex = 4
        Me.txtTekiyoKahiKbn.TabStop = False
        Me.txtTekiyoKahiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTekiyoKahiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'chkMultiStakeHolderKbn
        '
        Me.chkMultiStakeHolderKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkMultiStakeHolderKbn.Location = New System.Drawing.Point(414, 4)
        Me.chkMultiStakeHolderKbn.Name = "chkMultiStakeHolderKbn"
        Me.chkMultiStakeHolderKbn.Size = New System.Drawing.Size(238, 24)
        Me.chkMultiStakeHolderKbn.TabIndex = 3
        Me.chkMultiStakeHolderKbn.Text = "マルチステークホルダー方針公表済"
        '
        'lblKimatsuJughoinSuNin
        '
        Me.lblKimatsuJughoinSuNin.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblKimatsuJughoinSuNin.Appearance = Appearance67
        Me.lblKimatsuJughoinSuNin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuJughoinSuNin.Location = New System.Drawing.Point(393, 41)
        Me.lblKimatsuJughoinSuNin.Name = "lblKimatsuJughoinSuNin"
        Me.lblKimatsuJughoinSuNin.Size = New System.Drawing.Size(15, 15)
        Me.lblKimatsuJughoinSuNin.TabIndex = 2417
        Me.lblKimatsuJughoinSuNin.Text = "人"
        '
        'txtKimatsuShihonkinGaku
        '
        Me.txtKimatsuShihonkinGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuShihonkinGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroValue
        Me.txtKimatsuShihonkinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonkinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonkinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuShihonkinGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonkinGaku.Location = New System.Drawing.Point(278, 16)
        Me.txtKimatsuShihonkinGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonkinGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonkinGaku.Name = "txtKimatsuShihonkinGaku"
        Me.txtKimatsuShihonkinGaku.ReadOnly = True
        Me.txtKimatsuShihonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.MoveNext, GrapeCity.Win.Input.KeyActions.MovePrevious})
        Me.txtKimatsuShihonkinGaku.Size = New System.Drawing.Size(126, 20)

    End Sub

End Class
