Partial Class frmHtsB06x24f1
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoNendoFrom6
        '
        Me.txtJigyoNendoFrom6.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom6.Era = "令和"
        Me.txtJigyoNendoFrom6.EraNumber = 5
        Me.txtJigyoNendoFrom6.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.EraSetting = True
        Me.txtJigyoNendoFrom6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom6.Location = New System.Drawing.Point(8, 363)
        Me.txtJigyoNendoFrom6.Month = 0
        Me.txtJigyoNendoFrom6.Name = "txtJigyoNendoFrom6"
        Me.txtJigyoNendoFrom6.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom6.TabIndex = 80
        Me.txtJigyoNendoFrom6.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom6.Year = 0
        '
        'txtKojoKanoGaku6
        '
        Me.txtKojoKanoGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKojoKanoGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku6.Location = New System.Drawing.Point(425, 388)
        Me.txtKojoKanoGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku6.Name = "txtKojoKanoGaku6"
        Me.txtKojoKanoGaku6.ReadOnly = True
        Me.txtKojoKanoGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoKanoGaku6.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku6.TabIndex = 83
        Me.txtKojoKanoGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoKanoGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoKanoGaku6.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto6
        '
        Me.txtYokukiKurikoshiGakuSoto6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGakuSoto6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto6.Location = New System.Drawing.Point(645, 365)
        Me.txtYokukiKurikoshiGakuSoto6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto6.Name = "txtYokukiKurikoshiGakuSoto6"
        Me.txtYokukiKurikoshiGakuSoto6.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGakuSoto6.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto6.TabIndex = 84
        Me.txtYokukiKurikoshiGakuSoto6.TabStop = False
        Me.txtYokukiKurikoshiGakuSoto6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKurikoshiGakuSoto6.Value = Nothing
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(1, 413)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine58.TabIndex = 2492
        Me.JalnorexLine58.TabStop = False
        '
        'txtYokukiKurikoshiGaku6
        '
        Me.txtYokukiKurikoshiGaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku6.Location = New System.Drawing.Point(645, 388)
        Me.txtYokukiKurikoshiGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku6.Name = "txtYokukiKurikoshiGaku6"
        Me.txtYokukiKurikoshiGaku6.ReadOnly = True
        Me.txtYokukiKurikoshiGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku6.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGaku6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku6.TabIndex = 85
        Me.txtYokukiKurikoshiGaku6.TabStop = False
        Me.txtYokukiKurikoshiGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKurikoshiGaku6.Value = Nothing
        '
        'txtZenkiKurikoshiGaku6
        '
        Me.txtZenkiKurikoshiGaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiGaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZenkiKurikoshiGaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiGaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku6.Location = New System.Drawing.Point(205, 388)
        Me.txtZenkiKurikoshiGaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiGaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiGaku6.Name = "txtZenkiKurikoshiGaku6"
        Me.txtZenkiKurikoshiGaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiKurikoshiGaku6.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku6.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku6.TabIndex = 82
        Me.txtZenkiKurikoshiGaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiKurikoshiGaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiKurikoshiGaku6.Value = Nothing
        '
        'lblYokukiKurikoshiGakuSoto5
        '
        Me.lblYokukiKurikoshiGakuSoto5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuSoto5.Appearance = Appearance10
        Me.lblYokukiKurikoshiGakuSoto5.AutoSize = True
        Me.lblYokukiKurikoshiGakuSoto5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuSoto5.Location = New System.Drawing.Point(601, 311)
        Me.lblYokukiKurikoshiGakuSoto5.Name = "lblYokukiKurikoshiGakuSoto5"
        Me.lblYokukiKurikoshiGakuSoto5.Size = New System.Drawing.Size(21, 17)
        Me.lblYokukiKurikoshiGakuSoto5.TabIndex = 2488
        Me.lblYokukiKurikoshiGakuSoto5.Text = "外"
        '
        'txtJigyoNendoTo5
        '
        Me.txtJigyoNendoTo5.ButtonWidth = 14
        Me.txtJigyoNendoTo5.Day = 0
        Me.txtJigyoNendoTo5.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoTo5.Era = "令和"
        Me.txtJigyoNendoTo5.EraNumber = 5
        Me.txtJigyoNendoTo5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.EraSetting = True
        Me.txtJigyoNendoTo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo5.Location = New System.Drawing.Point(8, 333)
        Me.txtJigyoNendoTo5.Month = 0
        Me.txtJigyoNendoTo5.Name = "txtJigyoNendoTo5"
        Me.txtJigyoNendoTo5.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoTo5.TabIndex = 75
        Me.txtJigyoNendoTo5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo5.Year = 0
        '
        'txtJigyoNendoFrom5
        '
        Me.txtJigyoNendoFrom5.ButtonWidth = 14
        Me.txtJigyoNendoFrom5.Day = 0
        Me.txtJigyoNendoFrom5.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom5.Era = "令和"
        Me.txtJigyoNendoFrom5.EraNumber = 5
        Me.txtJigyoNendoFrom5.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.EraSetting = True
        Me.txtJigyoNendoFrom5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom5.Location = New System.Drawing.Point(8, 309)
        Me.txtJigyoNendoFrom5.Month = 0
        Me.txtJigyoNendoFrom5.Name = "txtJigyoNendoFrom5"
        Me.txtJigyoNendoFrom5.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom5.TabIndex = 74
        Me.txtJigyoNendoFrom5.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom5.Year = 0
        '
        'txtKojoKanoGaku5
        '
        Me.txtKojoKanoGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKojoKanoGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku5.Location = New System.Drawing.Point(425, 334)
        Me.txtKojoKanoGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku5.Name = "txtKojoKanoGaku5"
        Me.txtKojoKanoGaku5.ReadOnly = True
        Me.txtKojoKanoGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoKanoGaku5.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku5.TabIndex = 77
        Me.txtKojoKanoGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoKanoGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoKanoGaku5.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto5
        '
        Me.txtYokukiKurikoshiGakuSoto5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGakuSoto5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto5.Location = New System.Drawing.Point(645, 311)
        Me.txtYokukiKurikoshiGakuSoto5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto5.Name = "txtYokukiKurikoshiGakuSoto5"
        Me.txtYokukiKurikoshiGakuSoto5.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGakuSoto5.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto5.TabIndex = 78
        Me.txtYokukiKurikoshiGakuSoto5.TabStop = False
        Me.txtYokukiKurikoshiGakuSoto5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKurikoshiGakuSoto5.Value = Nothing
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(1, 359)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine57.TabIndex = 2484
        Me.JalnorexLine57.TabStop = False
        '
        'txtYokukiKurikoshiGaku5
        '
        Me.txtYokukiKurikoshiGaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku5.Location = New System.Drawing.Point(645, 334)
        Me.txtYokukiKurikoshiGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku5.Name = "txtYokukiKurikoshiGaku5"
        Me.txtYokukiKurikoshiGaku5.ReadOnly = True
        Me.txtYokukiKurikoshiGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGaku5.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGaku5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku5.TabIndex = 79
        Me.txtYokukiKurikoshiGaku5.TabStop = False
        Me.txtYokukiKurikoshiGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKurikoshiGaku5.Value = Nothing
        '
        'txtZenkiKurikoshiGaku5
        '
        Me.txtZenkiKurikoshiGaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiGaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtZenkiKurikoshiGaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiGaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku5.Location = New System.Drawing.Point(205, 334)
        Me.txtZenkiKurikoshiGaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiGaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiGaku5.Name = "txtZenkiKurikoshiGaku5"
        Me.txtZenkiKurikoshiGaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZenkiKurikoshiGaku5.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku5.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku5.TabIndex = 76
        Me.txtZenkiKurikoshiGaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiKurikoshiGaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtZenkiKurikoshiGaku5.Value = Nothing
        '
        'lblYokukiKurikoshiGakuSoto4
        '
        Me.lblYokukiKurikoshiGakuSoto4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuSoto4.Appearance = Appearance11
        Me.lblYokukiKurikoshiGakuSoto4.AutoSize = True
        Me.lblYokukiKurikoshiGakuSoto4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuSoto4.Location = New System.Drawing.Point(601, 257)
        Me.lblYokukiKurikoshiGakuSoto4.Name = "lblYokukiKurikoshiGakuSoto4"
        Me.lblYokukiKurikoshiGakuSoto4.Size = New System.Drawing.Size(21, 17)
        Me.lblYokukiKurikoshiGakuSoto4.TabIndex = 2480
        Me.lblYokukiKurikoshiGakuSoto4.Text = "外"
        '
        'txtJigyoNendoTo4
        '
        Me.txtJigyoNendoTo4.ButtonWidth = 14
        Me.txtJigyoNendoTo4.Day = 0
        Me.txtJigyoNendoTo4.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoTo4.Era = "令和"
        Me.txtJigyoNendoTo4.EraNumber = 5
        Me.txtJigyoNendoTo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.EraSetting = True
        Me.txtJigyoNendoTo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo4.Location = New System.Drawing.Point(8, 279)
        Me.txtJigyoNendoTo4.Month = 0
        Me.txtJigyoNendoTo4.Name = "txtJigyoNendoTo4"
        Me.txtJigyoNendoTo4.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoTo4.TabIndex = 69
        Me.txtJigyoNendoTo4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo4.Year = 0
        '
        'txtJigyoNendoFrom4
        '
        Me.txtJigyoNendoFrom4.ButtonWidth = 14
        Me.txtJigyoNendoFrom4.Day = 0
        Me.txtJigyoNendoFrom4.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom4.Era = "令和"
        Me.txtJigyoNendoFrom4.EraNumber = 5
        Me.txtJigyoNendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.EraSetting = True
        Me.txtJigyoNendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom4.Location = New System.Drawing.Point(8, 255)
        Me.txtJigyoNendoFrom4.Month = 0
        Me.txtJigyoNendoFrom4.Name = "txtJigyoNendoFrom4"
        Me.txtJigyoNendoFrom4.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom4.TabIndex = 68
        Me.txtJigyoNendoFrom4.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom4.Year = 0
        '
        'txtKojoKanoGaku4
        '
        Me.txtKojoKanoGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtKojoKanoGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku4.Location = New System.Drawing.Point(425, 280)
        Me.txtKojoKanoGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku4.Name = "txtKojoKanoGaku4"
        Me.txtKojoKanoGaku4.ReadOnly = True
        Me.txtKojoKanoGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoKanoGaku4.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku4.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku4.TabIndex = 71
        Me.txtKojoKanoGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoKanoGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoKanoGaku4.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto4
        '
        Me.txtYokukiKurikoshiGakuSoto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto4.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGakuSoto4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto4.Location = New System.Drawing.Point(645, 257)
        Me.txtYokukiKurikoshiGakuSoto4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto4.Name = "txtYokukiKurikoshiGakuSoto4"
        Me.txtYokukiKurikoshiGakuSoto4.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.AddAllContextMenuItems, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiGakuSoto4.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto4.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinOrientation.Vertical, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto4.TabIndex = 72
        Me.txtYokukiKurikoshiGakuSoto4.TabStop = False
        Me.txtYokukiKurikoshiGakuSoto4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYokukiKurikoshiGakuSoto4.Value = Nothing
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(1, 305)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine53.TabIndex = 2476
        Me.JalnorexLine53.TabStop = False
        '
        'txtYokukiKurikoshiGaku4
        '
        Me.txtYokukiKurikoshiGaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtYokukiKurikoshiGaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
    End Sub

End Class
