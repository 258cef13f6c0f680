Partial Public Class frmHtsB06x24f1
    Inherits frmHtsTreePageBase

    '''<summary>
    '''InitializeComponentPart2
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'pnlGendoChokagakuCalc
        '
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine3)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblTokiKojoKanoGakuYen)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine35)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine36)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblZenkiKurikoshiGaku)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine40)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine43)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine46)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine47)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine48)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine49)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine50)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblZenkiKurikoshiGakuNo)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblTokiKojoKanoGakuNo)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblJigyoNendo)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblYokukiKurikoshiGaku1)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblGendoChokagakuCalc)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblZenkiKurikoshiGakuYen)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblYokukiKurikoshiGakuNo)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.txtZenkiKurikoshiGaku1)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.JalnorexLine51)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.lblYokukiKurikoshiGaku2)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.linYokukiKurikoshiGaku)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.linZenkiKurikoshiGaku)
        Me.pnlGendoChokagakuCalc.Controls.Add(Me.linTokiKojoKanoGaku)
        Me.pnlGendoChokagakuCalc.Location = New System.Drawing.Point(1, 1365)
        Me.pnlGendoChokagakuCalc.Name = "pnlGendoChokagakuCalc"
        Me.pnlGendoChokagakuCalc.Size = New System.Drawing.Size(820, 793)
        Me.pnlGendoChokagakuCalc.TabIndex = 4
        '
        'txtTokiTokiKojoKanoGaku
        '
        Me.txtTokiTokiKojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiTokiKojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiTokiKojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiTokiKojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiTokiKojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiTokiKojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiTokiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiTokiKojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiTokiKojoKanoGaku.Location = New System.Drawing.Point(425, 712)
        Me.txtTokiTokiKojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiTokiKojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiTokiKojoKanoGaku.Name = "txtTokiTokiKojoKanoGaku"
        Me.txtTokiTokiKojoKanoGaku.ReadOnly = True
        Me.txtTokiTokiKojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiTokiKojoKanoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokiTokiKojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiTokiKojoKanoGaku.TabIndex = 114
        Me.txtTokiTokiKojoKanoGaku.TabStop = False
        Me.txtTokiTokiKojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiTokiKojoKanoGaku.Value = Nothing
        '
        'txtTokiZenkiKurikoshiGaku
        '
        Me.txtTokiZenkiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZenkiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZenkiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiZenkiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZenkiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZenkiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZenkiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZenkiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZenkiKurikoshiGaku.Location = New System.Drawing.Point(205, 712)
        Me.txtTokiZenkiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZenkiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZenkiKurikoshiGaku.Name = "txtTokiZenkiKurikoshiGaku"
        Me.txtTokiZenkiKurikoshiGaku.ReadOnly = True
        Me.txtTokiZenkiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiZenkiKurikoshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokiZenkiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZenkiKurikoshiGaku.TabIndex = 113
        Me.txtTokiZenkiKurikoshiGaku.TabStop = False
        Me.txtTokiZenkiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiZenkiKurikoshiGaku.Value = Nothing
        '
        'txtSubtotalTokiKojoKanoGaku
        '
        Me.txtSubtotalTokiKojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalTokiKojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubtotalTokiKojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSubtotalTokiKojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalTokiKojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalTokiKojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalTokiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubtotalTokiKojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalTokiKojoKanoGaku.Location = New System.Drawing.Point(425, 658)
        Me.txtSubtotalTokiKojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubtotalTokiKojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubtotalTokiKojoKanoGaku.Name = "txtSubtotalTokiKojoKanoGaku"
        Me.txtSubtotalTokiKojoKanoGaku.ReadOnly = True
        Me.txtSubtotalTokiKojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubtotalTokiKojoKanoGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSubtotalTokiKojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalTokiKojoKanoGaku.TabIndex = 111
        Me.txtSubtotalTokiKojoKanoGaku.TabStop = False
        Me.txtSubtotalTokiKojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubtotalTokiKojoKanoGaku.Value = Nothing
        '
        'txtSubtotalZenkiKurikoshiGaku
        '
        Me.txtSubtotalZenkiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalZenkiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubtotalZenkiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSubtotalZenkiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalZenkiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalZenkiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalZenkiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubtotalZenkiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalZenkiKurikoshiGaku.Location = New System.Drawing.Point(205, 658)
        Me.txtSubtotalZenkiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubtotalZenkiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubtotalZenkiKurikoshiGaku.Name = "txtSubtotalZenkiKurikoshiGaku"
        Me.txtSubtotalZenkiKurikoshiGaku.ReadOnly = True
        Me.txtSubtotalZenkiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubtotalZenkiKurikoshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSubtotalZenkiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalZenkiKurikoshiGaku.TabIndex = 110
        Me.txtSubtotalZenkiKurikoshiGaku.TabStop = False
        Me.txtSubtotalZenkiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSubtotalZenkiKurikoshiGaku.Value = Nothing
        '
        'lblYokukiKurikoshiGakuSoto10
        '
        Me.lblYokukiKurikoshiGakuSoto10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuSoto10.Appearance = Appearance133
        Me.lblYokukiKurikoshiGakuSoto10.AutoSize = True
        Me.lblYokukiKurikoshiGakuSoto10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuSoto10.Location = New System.Drawing.Point(601, 581)
        Me.lblYokukiKurikoshiGakuSoto10.Name = "lblYokukiKurikoshiGakuSoto10"
        Me.lblYokukiKurikoshiGakuSoto10.Size = New System.Drawing.Size(21, 17)
        Me.lblYokukiKurikoshiGakuSoto10.TabIndex = 2528
        Me.lblYokukiKurikoshiGakuSoto10.Text = "外"
        '
        'txtJigyoNendoTo10
        '
        Me.txtJigyoNendoTo10.ButtonWidth = 14
        Me.txtJigyoNendoTo10.Day = 0
        Me.txtJigyoNendoTo10.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoTo10.Era = "令和"
        Me.txtJigyoNendoTo10.EraNumber = 5
        Me.txtJigyoNendoTo10.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo10.EraSetting = True
        Me.txtJigyoNendoTo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo10.Location = New System.Drawing.Point(8, 603)
        Me.txtJigyoNendoTo10.Month = 0
        Me.txtJigyoNendoTo10.Name = "txtJigyoNendoTo10"
        Me.txtJigyoNendoTo10.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoTo10.TabIndex = 105
        Me.txtJigyoNendoTo10.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo10.Year = 0
        '
        'txtJigyoNendoFrom10
        '
        Me.txtJigyoNendoFrom10.ButtonWidth = 14
        Me.txtJigyoNendoFrom10.Day = 0
        Me.txtJigyoNendoFrom10.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom10.Era = "令和"
        Me.txtJigyoNendoFrom10.EraNumber = 5
        Me.txtJigyoNendoFrom10.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom10.EraSetting = True
        Me.txtJigyoNendoFrom10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom10.Location = New System.Drawing.Point(8, 579)
        Me.txtJigyoNendoFrom10.Month = 0
        Me.txtJigyoNendoFrom10.Name = "txtJigyoNendoFrom10"
        Me.txtJigyoNendoFrom10.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom10.TabIndex = 104
        Me.txtJigyoNendoFrom10.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom10.Year = 0
        '
        'txtKojoKanoGaku10
        '
        Me.txtKojoKanoGaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoKanoGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku10.Location = New System.Drawing.Point(425, 604)
        Me.txtKojoKanoGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku10.Name = "txtKojoKanoGaku10"
        Me.txtKojoKanoGaku10.ReadOnly = True
        Me.txtKojoKanoGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoKanoGaku10.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku10.TabIndex = 107
        Me.txtKojoKanoGaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoKanoGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoKanoGaku10.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto10
        '
        Me.txtYokukiKurikoshiGakuSoto10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiGakuSoto10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto10.Location = New System.Drawing.Point(645, 581)
        Me.txtYokukiKurikoshiGakuSoto10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto10.Name = "txtYokukiKurikoshiGakuSoto10"
        Me.txtYokukiKurikoshiGakuSoto10.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGakuSoto10.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto10.TabIndex = 108
        Me.txtYokukiKurikoshiGakuSoto10.TabStop = False
        Me.txtYokukiKurikoshiGakuSoto10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGakuSoto10.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.One
        Me.JalnorexLine70.Location = New System.Drawing.Point(1, 629)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine70.TabIndex = 2524
        Me.JalnorexLine70.TabStop = False
        '
        'txtYokukiKurikoshiGaku10
        '
        Me.txtYokukiKurikoshiGaku10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiGaku10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku10.Location = New System.Drawing.Point(645, 604)
        Me.txtYokukiKurikoshiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku10.Name = "txtYokukiKurikoshiGaku10"
        Me.txtYokukiKurikoshiGaku10.ReadOnly = True
        Me.txtYokukiKurikoshiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGaku10.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku10.TabIndex = 109
        Me.txtYokukiKurikoshiGaku10.TabStop = False
        Me.txtYokukiKurikoshiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku10.Value = Nothing
        '
        'txtZenkiKurikoshiGaku10
        '
        Me.txtZenkiKurikoshiGaku10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiGaku10.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZenkiKurikoshiGaku10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiGaku10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku10.Location = New System.Drawing.Point(205, 604)
        Me.txtZenkiKurikoshiGaku10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiGaku10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiGaku10.Name = "txtZenkiKurikoshiGaku10"
        Me.txtZenkiKurikoshiGaku10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshiGaku10.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku10.TabIndex = 106
        Me.txtZenkiKurikoshiGaku10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiKurikoshiGaku10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiGaku10.Value = Nothing
        '
        'lblYokukiKurikoshiGakuSoto9
        '
        Me.lblYokukiKurikoshiGakuSoto9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance134.TextHAlignAsString = "Center"
        Appearance134.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuSoto9.Appearance = Appearance134
        Me.lblYokukiKurikoshiGakuSoto9.AutoSize = True
        Me.lblYokukiKurikoshiGakuSoto9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuSoto9.Location = New System.Drawing.Point(601, 527)
        Me.lblYokukiKurikoshiGakuSoto9.Name = "lblYokukiKurikoshiGakuSoto9"
        Me.lblYokukiKurikoshiGakuSoto9.Size = New System.Drawing.Size(21, 17)
        Me.lblYokukiKurikoshiGakuSoto9.TabIndex = 2520
        Me.lblYokukiKurikoshiGakuSoto9.Text = "外"
        '
        'txtJigyoNendoTo9
        '
        Me.txtJigyoNendoTo9.ButtonWidth = 14
        Me.txtJigyoNendoTo9.Day = 0
        Me.txtJigyoNendoTo9.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoTo9.Era = "令和"
        Me.txtJigyoNendoTo9.EraNumber = 5
        Me.txtJigyoNendoTo9.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo9.EraSetting = True
        Me.txtJigyoNendoTo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo9.Location = New System.Drawing.Point(8, 549)
        Me.txtJigyoNendoTo9.Month = 0
        Me.txtJigyoNendoTo9.Name = "txtJigyoNendoTo9"
        Me.txtJigyoNendoTo9.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoTo9.TabIndex = 99
        Me.txtJigyoNendoTo9.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo9.Year = 0
        '
        'txtJigyoNendoFrom9
        '
        Me.txtJigyoNendoFrom9.ButtonWidth = 14
        Me.txtJigyoNendoFrom9.Day = 0
        Me.txtJigyoNendoFrom9.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom9.Era = "令和"
        Me.txtJigyoNendoFrom9.EraNumber = 5
        Me.txtJigyoNendoFrom9.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom9.EraSetting = True
        Me.txtJigyoNendoFrom9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom9.Location = New System.Drawing.Point(8, 525)
        Me.txtJigyoNendoFrom9.Month = 0
        Me.txtJigyoNendoFrom9.Name = "txtJigyoNendoFrom9"
        Me.txtJigyoNendoFrom9.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom9.TabIndex = 98
        Me.txtJigyoNendoFrom9.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom9.Year = 0
        '
        'txtKojoKanoGaku9
        '
        Me.txtKojoKanoGaku9.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku9.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoKanoGaku9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku9.Location = New System.Drawing.Point(425, 550)
        Me.txtKojoKanoGaku9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku9.Name = "txtKojoKanoGaku9"
        Me.txtKojoKanoGaku9.ReadOnly = True
        Me.txtKojoKanoGaku9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoKanoGaku9.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku9.TabIndex = 101
        Me.txtKojoKanoGaku9.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoKanoGaku9.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoKanoGaku9.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto9
        '
        Me.txtYokukiKurikoshiGakuSoto9.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto9.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto9.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiGakuSoto9.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto9.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto9.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto9.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto9.Location = New System.Drawing.Point(645, 527)
        Me.txtYokukiKurikoshiGakuSoto9.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto9.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto9.Name = "txtYokukiKurikoshiGakuSoto9"
        Me.txtYokukiKurikoshiGakuSoto9.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto9.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGakuSoto9.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto9.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto9.TabIndex = 102
        Me.txtYokukiKurikoshiGakuSoto9.TabStop = False
    End Sub

End Class
