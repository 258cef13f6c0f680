Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsB06x24
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKoyoshaKyuyoShikyuZokaKojoGaku2
        '
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Top"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Appearance = Appearance184
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Location = New System.Drawing.Point(5, 1318)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Name = "lblKoyoshaKyuyoShikyuZokaKojoGaku2"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Size = New System.Drawing.Size(240, 28)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.TabIndex = 2172
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku2.Text = "(別表六(二十四)付表二「12」)"
        '
        'lblKoyoshaKyuyoShikyuZokaKojoGaku1
        '
        Appearance62.TextVAlignAsString = "Bottom"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Appearance = Appearance62
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Location = New System.Drawing.Point(5, 1274)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Name = "lblKoyoshaKyuyoShikyuZokaKojoGaku1"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Size = New System.Drawing.Size(240, 34)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.TabIndex = 2173
        Me.lblKoyoshaKyuyoShikyuZokaKojoGaku1.Text = "雇用者給与等支給増加重複控除額"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine4.Location = New System.Drawing.Point(1, 1348)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine4.TabIndex = 2128
        Me.JalnorexLine4.TabStop = False
        '
        'txtKoyoshaKyuyoShikyuZokaKojoGaku
        '
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Location = New System.Drawing.Point(278, 1301)
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Name = "txtKoyoshaKyuyoShikyuZokaKojoGaku"
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Numeric, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.TabIndex = 21
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoyoshaKyuyoShikyuZokaKojoGaku.Value = Nothing
        '
        'lblKojoTaishoKyuyoZokaGaku2
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Top"
        Me.lblKojoTaishoKyuyoZokaGaku2.Appearance = Appearance69
        Me.lblKojoTaishoKyuyoZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoKyuyoZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKyuyoZokaGaku2.Location = New System.Drawing.Point(5, 1240)
        Me.lblKojoTaishoKyuyoZokaGaku2.Name = "lblKojoTaishoKyuyoZokaGaku2"
        Me.lblKojoTaishoKyuyoZokaGaku2.Size = New System.Drawing.Size(240, 28)
        Me.lblKojoTaishoKyuyoZokaGaku2.TabIndex = 1317
        Me.lblKojoTaishoKyuyoZokaGaku2.Text = "((6)と(10)のうち少ない金額)"
        '
        'lblKojoTaishoKyuyoZokaGaku1
        '
        Appearance63.TextVAlignAsString = "Bottom"
        Me.lblKojoTaishoKyuyoZokaGaku1.Appearance = Appearance63
        Me.lblKojoTaishoKyuyoZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoTaishoKyuyoZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKyuyoZokaGaku1.JustifyFull = True
        Me.lblKojoTaishoKyuyoZokaGaku1.JustifyPaddingLeft = 1
        Me.lblKojoTaishoKyuyoZokaGaku1.JustifyPaddingRight = 1
        Me.lblKojoTaishoKyuyoZokaGaku1.Location = New System.Drawing.Point(5, 1200)
        Me.lblKojoTaishoKyuyoZokaGaku1.Name = "lblKojoTaishoKyuyoZokaGaku1"
        Me.lblKojoTaishoKyuyoZokaGaku1.Size = New System.Drawing.Size(240, 34)
        Me.lblKojoTaishoKyuyoZokaGaku1.TabIndex = 1318
        Me.lblKojoTaishoKyuyoZokaGaku1.Text = "控除対象雇用者給与等支給増加額"
        '
        'lblKoyoshaKyuyoShikyuZokaGakuNo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Appearance = Appearance8
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Location = New System.Drawing.Point(251, 1349)
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Name = "lblKoyoshaKyuyoShikyuZokaGakuNo"
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.TabIndex = 1313
        Me.lblKoyoshaKyuyoShikyuZokaGakuNo.Text = "22"
        '
        'lblKoyoshaKyuyoShikyuZokaKojoGakuNo
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Appearance = Appearance47
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Location = New System.Drawing.Point(251, 1274)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Name = "lblKoyoshaKyuyoShikyuZokaKojoGakuNo"
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.TabIndex = 1312
        Me.lblKoyoshaKyuyoShikyuZokaKojoGakuNo.Text = "21"
        '
        'txtKojoTaishoKyuyoZokaGaku
        '
        Me.txtKojoTaishoKyuyoZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoKyuyoZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTaishoKyuyoZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoTaishoKyuyoZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTaishoKyuyoZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoKyuyoZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoKyuyoZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTaishoKyuyoZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTaishoKyuyoZokaGaku.Location = New System.Drawing.Point(278, 1226)
        Me.txtKojoTaishoKyuyoZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTaishoKyuyoZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTaishoKyuyoZokaGaku.Name = "txtKojoTaishoKyuyoZokaGaku"
        Me.txtKojoTaishoKyuyoZokaGaku.ReadOnly = True
        Me.txtKojoTaishoKyuyoZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTaishoKyuyoZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoTaishoKyuyoZokaGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Numeric, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTaishoKyuyoZokaGaku.TabIndex = 20
        Me.txtKojoTaishoKyuyoZokaGaku.TabStop = False
        Me.txtKojoTaishoKyuyoZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoTaishoKyuyoZokaGaku.Value = Nothing
        '
        'txtKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(278, 1375)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Name = "txtKoyoshaKyuyoShikyuZokaGaku"
        Me.txtKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinType.Numeric, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TabIndex = 22
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine64.Location = New System.Drawing.Point(0, 1273)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine64.TabIndex = 2089
        Me.JalnorexLine64.TabStop = False
        '
        'lblKojoTaishoKyuyoZokaGakuYen
        '
        Me.lblKojoTaishoKyuyoZokaGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoKyuyoZokaGakuYen.Appearance = Appearance36
        Me.lblKojoTaishoKyuyoZokaGakuYen.AutoSize = True
        Me.lblKojoTaishoKyuyoZokaGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKyuyoZokaGakuYen.Location = New System.Drawing.Point(387, 1200)
        Me.lblKojoTaishoKyuyoZokaGakuYen.Name = "lblKojoTaishoKyuyoZokaGakuYen"
        Me.lblKojoTaishoKyuyoZokaGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblKojoTaishoKyuyoZokaGakuYen.TabIndex = 0
        Me.lblKojoTaishoKyuyoZokaGakuYen.Text = "円"
        '
        'lblKojoTaishoKyuyoZokaGakuNo
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblKojoTaishoKyuyoZokaGakuNo.Appearance = Appearance35
        Me.lblKojoTaishoKyuyoZokaGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoTaishoKyuyoZokaGakuNo.Location = New System.Drawing.Point(251, 1201)
        Me.lblKojoTaishoKyuyoZokaGakuNo.Name = "lblKojoTaishoKyuyoZokaGakuNo"
        Me.lblKojoTaishoKyuyoZokaGakuNo.Size = New System.Drawing.Size(20, 70)
        Me.lblKojoTaishoKyuyoZokaGakuNo.TabIndex = 0
        Me.lblKojoTaishoKyuyoZokaGakuNo.Text = "20"
        '
        'pnlMiddle
        '
        Me.pnlMiddle.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine41)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine32)
        Me.pnlMiddle.Controls.Add(Me.linMiddle1Right)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine40)
        Me.pnlMiddle.Controls.Add(Me.lblMiddle)
        Me.pnlMiddle.Controls.Add(Me.JalnorexLine63)
        Me.pnlMiddle.Location = New System.Drawing.Point(1, 89)
        Me.pnlMiddle.Name = "pnlMiddle"
        Me.pnlMiddle.Size = New System.Drawing.Size(820, 32)
        Me.pnlMiddle.TabIndex = 2
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 32)
        Me.JalnorexLine41.TabIndex = 2344
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine32.Location = New System.Drawing.Point(818, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 32)
        Me.JalnorexLine32.TabIndex = 2148
        Me.JalnorexLine32.TabStop = False
        '
        'linMiddle1Right
        '
        Me.linMiddle1Right.Dock = System.Windows.Forms.DockStyle.Right
        Me.linMiddle1Right.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.linMiddle1Right.Location = New System.Drawing.Point(819, 0)
        Me.linMiddle1Right.Name = "linMiddle1Right"
        Me.linMiddle1Right.Size = New System.Drawing.Size(1, 32)
        Me.linMiddle1Right.TabIndex = 2343
        Me.linMiddle1Right.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 190)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine40.TabIndex = 2332
        Me.JalnorexLine40.TabStop = False
        '
        'lblMiddle
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblMiddle.Appearance = Appearance15
        Me.lblMiddle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblMiddle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiddle.JustifyFull = True
        Me.lblMiddle.JustifyPaddingLeft = 100
        Me.lblMiddle.JustifyPaddingRight = 100
        Me.lblMiddle.Location = New System.Drawing.Point(2, 3)
        Me.lblMiddle.Name = "lblMiddle"
        Me.lblMiddle.Size = New System.Drawing.Size(817, 28)
        Me.lblMiddle.TabIndex = 3
        Me.lblMiddle.Text = "法人税額の特別控除額の計算"
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine63.Location = New System.Drawing.Point(1, 354)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine63.TabIndex = 2187
        Me.JalnorexLine63.TabStop = False
        '
        'pnlTopRight
        '
        Me.pnlTopRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTopRight.Controls.Add(Me.chkMultiStakeHolderKbn)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine33)
        Me.pnlTopRight.Controls.Add(Me.txtTekiyoKahiKbn)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine5)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine10)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine35)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine36)
        Me.pnlTopRight.Controls.Add(Me.lblTekiyoKahiKbnNo)
        Me.pnlTopRight.Controls.Add(Me.JalnorexLine42)
        Me.pnlTopRight.Controls.Add(Me.lblTekiyoKahiKbn)
        Me.pnlTopRight.Location = New System.Drawing.Point(411, 1)
        Me.pnlTopRight.Name = "pnlTopRight"
        Me.pnlTopRight.Size = New System.Drawing.Size(410, 88)
        Me.pnlTopRight.TabIndex = 2
        '
        'chkMultiStakeHolderKbn
        '
        Me.chkMultiStakeHolderKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMultiStakeHolderKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkMultiStakeHolderKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.chkMultiStakeHolderKbn.Location = New System.Drawing.Point(8, 13)
        Me.chkMultiStakeHolderKbn.Name = "chkMultiStakeHolderKbn"
        Me.chkMultiStakeHolderKbn.Size = New System.Drawing.Size(230, 16)
        Me.chkMultiStakeHolderKbn.TabIndex = 2
        Me.chkMultiStakeHolderKbn.Text = "マルチステークホルダー方針公表済"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine33.Location = New System.Drawing.Point(408, 2)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 85)
        Me.JalnorexLine33.TabIndex = 2149
        Me.JalnorexLine33.TabStop = False
        '
        'txtTekiyoKahiKbn
        '
        Me.txtTekiyoKahiKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyoKahiKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyoKahiKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTekiyoKahiKbn.Location = New System.Drawing.Point(321, 37)
        Me.txtTekiyoKahiKbn.MaxLength = 2
        Me.txtTekiyoKahiKbn.Name = "txtTekiyoKahiKbn"
        Me.txtTekiyoKahiKbn.ReadOnly = True
        Me.txtTekiyoKahiKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTekiyoKahiKbn.Size = New System.Drawing.Size(40, 20)
        Me.txtTekiyoKahiKbn.TabIndex = 3
        Me.txtTekiyoKahiKbn.TabStop = False
        Me.txtTekiyoKahiKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTekiyoKahiKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine5.Location = New System.Drawing.Point(270, 1)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 825)
        Me.JalnorexLine5.TabIndex = 1237
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine10.Location = New System.Drawing.Point(248, 1)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 825)
        Me.JalnorexLine10.TabIndex = 1238
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine31.Location = New System.Drawing.Point(0, 88)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine31.TabIndex = 2089
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine35.LineWidth = 2
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(409, 2)
        Me.JalnorexLine35.TabIndex = 1283
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine36.LineType = Framework.UI.JalnorexLine.LineTypes.KomoiTate2
        Me.JalnorexLine36.Location = New System.Drawing.Point(409, 0)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 87)
        Me.JalnorexLine36.TabIndex = 1282
        Me.JalnorexLine36.TabStop = False
        '
        'lblTekiyoKahiKbnNo
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbnNo.Appearance = Appearance30
        Me.lblTekiyoKahiKbnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbnNo.Location = New System.Drawing.Point(250, 12)
        Me.lblTekiyoKahiKbnNo.Name = "lblTekiyoKahiKbnNo"
        Me.lblTekiyoKahiKbnNo.Size = New System.Drawing.Size(20, 70)
        Me.lblTekiyoKahiKbnNo.TabIndex = 0
        Me.lblTekiyoKahiKbnNo.Text = "3"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.KnjTyuukanSen
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 87)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine42.TabIndex = 1253
        Me.JalnorexLine42.TabStop = False
        '
        'lblTekiyoKahiKbn
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblTekiyoKahiKbn.Appearance = Appearance33
        Me.lblTekiyoKahiKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyoKahiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoKahiKbn.JustifyFull = True
        Me.lblTekiyoKahiKbn.JustifyPaddingLeft = 1
        Me.lblTekiyoKahiKbn.JustifyPaddingRight = 1
        Me.lblTekiyoKahiKbn.Location = New System.Drawing.Point(4, 12)
        Me.lblTekiyoKahiKbn.Name = "lblTekiyoKahiKbn"
        Me.lblTekiyoKahiKbn.Size = New System.Drawing.Size(240, 70)
        Me.lblTekiyoKahiKbn.TabIndex = 1318
        Me.lblTekiyoKahiKbn.Text = "適用可否"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlMain.Controls.Add(Me.pnlTopLeft)
        Me.pnlMain.Controls.Add(Me.pnlTopRight)
        Me.pnlMain.Controls.Add(Me.pnlMiddle)
        Me.pnlMain.Controls.Add(Me.pnlMiddleLeft)
        Me.pnlMain.Controls.Add(Me.pnlMiddleRight)
        Me.pnlMain.Location = New System.Drawing.Point(4, 36)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Padding = New System.Windows.Forms.Padding(0, 0, 1, 0)
        Me.pnlMain.Size = New System.Drawing.Size(839, 470)
        Me.pnlMain.TabIndex = 1
        Me.pnlMain.TabStop = True
        '
        'pnlTopLeft
        '
        Me.pnlTopLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsujugyoinSu)
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsujugyoinSuNo)
        Me.pnlTopLeft.Controls.Add(Me.txtKimatsujugyoinSu)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine49)
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsujugyoinSuNin)
        Me.pnlTopLeft.Controls.Add(Me.txtKimatsuShihonkinGaku)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine69)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine72)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine73)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine74)
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsuShihonkinGaku)
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsuShihonkinGakuYen)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine75)
        Me.pnlTopLeft.Controls.Add(Me.lblKimatsuShihonkinGakuNo)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine76)
        Me.pnlTopLeft.Controls.Add(Me.JalnorexLine77)
        Me.pnlTopLeft.Location = New System.Drawing.Point(1, 1)
        Me.pnlTopLeft.Name = "pnlTopLeft"
        Me.pnlTopLeft.Size = New System.Drawing.Size(410, 88)
        Me.pnlTopLeft.TabIndex = 1
        '
        'lblKimatsujugyoinSu
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblKimatsujugyoinSu.Appearance = Appearance39
        Me.lblKimatsujugyoinSu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKimatsujugyoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsujugyoinSu.JustifyFull = True
        Me.lblKimatsujugyoinSu.JustifyPaddingLeft = 1
        Me.lblKimatsujugyoinSu.JustifyPaddingRight = 1
        Me.lblKimatsujugyoinSu.Location = New System.Drawing.Point(4, 49)
        Me.lblKimatsujugyoinSu.Name = "lblKimatsujugyoinSu"
        Me.lblKimatsujugyoinSu.Size = New System.Drawing.Size(242, 36)
        Me.lblKimatsujugyoinSu.TabIndex = 2156
        Me.lblKimatsujugyoinSu.Text = "期末現在の常時使用する従業員の数"
        '
        'lblKimatsujugyoinSuNo
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKimatsujugyoinSuNo.Appearance = Appearance49
        Me.lblKimatsujugyoinSuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsujugyoinSuNo.Location = New System.Drawing.Point(250, 49)
        Me.lblKimatsujugyoinSuNo.Name = "lblKimatsujugyoinSuNo"
        Me.lblKimatsujugyoinSuNo.Size = New System.Drawing.Size(20, 36)
        Me.lblKimatsujugyoinSuNo.TabIndex = 2155
        Me.lblKimatsujugyoinSuNo.Text = "2"
        '
        'txtKimatsujugyoinSu
        '
        Me.txtKimatsujugyoinSu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsujugyoinSu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKimatsujugyoinSu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsujugyoinSu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsujugyoinSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsujugyoinSu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsujugyoinSu.Location = New System.Drawing.Point(277, 64)
        Me.txtKimatsujugyoinSu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKimatsujugyoinSu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKimatsujugyoinSu.Name = "txtKimatsujugyoinSu"
        Me.txtKimatsujugyoinSu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsujugyoinSu.Size = New System.Drawing.Size(126, 20)
    End Sub

End Class
