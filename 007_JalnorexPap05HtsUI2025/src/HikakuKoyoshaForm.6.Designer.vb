Partial Class frmHtsB06x24f1
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtYokukiKurikoshiGaku4
        '
        Me.txtYokukiKurikoshiGaku4.Location = New System.Drawing.Point(645, 280)
        Me.txtYokukiKurikoshiGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku4.Name = "txtYokukiKurikoshiGaku4"
        Me.txtYokukiKurikoshiGaku4.ReadOnly = True
        Me.txtYokukiKurikoshiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGaku4.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku4.TabIndex = 73
        Me.txtYokukiKurikoshiGaku4.TabStop = False
        Me.txtYokukiKurikoshiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku4.Value = Nothing
        '
        'txtZenkiKurikoshiGaku4
        '
        Me.txtZenkiKurikoshiGaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiGaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZenkiKurikoshiGaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiGaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku4.Location = New System.Drawing.Point(205, 280)
        Me.txtZenkiKurikoshiGaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiGaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiGaku4.Name = "txtZenkiKurikoshiGaku4"
        Me.txtZenkiKurikoshiGaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshiGaku4.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku4.TabIndex = 70
        Me.txtZenkiKurikoshiGaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtZenkiKurikoshiGaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiGaku4.Value = Nothing
        '
        'lblYokukiKurikoshiGakuSoto3
        '
        Me.lblYokukiKurikoshiGakuSoto3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblYokukiKurikoshiGakuSoto3.Appearance = Appearance1
        Me.lblYokukiKurikoshiGakuSoto3.AutoSize = True
        Me.lblYokukiKurikoshiGakuSoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiKurikoshiGakuSoto3.Location = New System.Drawing.Point(601, 203)
        Me.lblYokukiKurikoshiGakuSoto3.Name = "lblYokukiKurikoshiGakuSoto3"
        Me.lblYokukiKurikoshiGakuSoto3.Size = New System.Drawing.Size(21, 17)
        Me.lblYokukiKurikoshiGakuSoto3.TabIndex = 2472
        Me.lblYokukiKurikoshiGakuSoto3.Text = "外"
        '
        'txtJigyoNendoTo3
        '
        Me.txtJigyoNendoTo3.ButtonWidth = 14
        Me.txtJigyoNendoTo3.Day = CType(0, Short)
        Me.txtJigyoNendoTo3.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoTo3.Era = "令和"
        Me.txtJigyoNendoTo3.EraNumber = 5
        Me.txtJigyoNendoTo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.EraSetting = True
        Me.txtJigyoNendoTo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo3.Location = New System.Drawing.Point(8, 225)
        Me.txtJigyoNendoTo3.Month = CType(0, Short)
        Me.txtJigyoNendoTo3.Name = "txtJigyoNendoTo3"
        Me.txtJigyoNendoTo3.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoTo3.TabIndex = 63
        Me.txtJigyoNendoTo3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoTo3.Year = CType(0, Short)
        '
        'txtJigyoNendoFrom3
        '
        Me.txtJigyoNendoFrom3.ButtonWidth = 14
        Me.txtJigyoNendoFrom3.Day = CType(0, Short)
        Me.txtJigyoNendoFrom3.DefaultValue = New Date(2013, 12, 31, 0, 0, 0, 0)
        Me.txtJigyoNendoFrom3.Era = "令和"
        Me.txtJigyoNendoFrom3.EraNumber = 5
        Me.txtJigyoNendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.EraSetting = True
        Me.txtJigyoNendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFrom3.Location = New System.Drawing.Point(8, 201)
        Me.txtJigyoNendoFrom3.Month = CType(0, Short)
        Me.txtJigyoNendoFrom3.Name = "txtJigyoNendoFrom3"
        Me.txtJigyoNendoFrom3.Size = New System.Drawing.Size(144, 23)
        Me.txtJigyoNendoFrom3.TabIndex = 62
        Me.txtJigyoNendoFrom3.Value = New Date(CType(0, Long))
        Me.txtJigyoNendoFrom3.Year = CType(0, Short)
        '
        'txtKojoKanoGaku3
        '
        Me.txtKojoKanoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoKanoGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoKanoGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoKanoGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoKanoGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoKanoGaku3.Location = New System.Drawing.Point(425, 226)
        Me.txtKojoKanoGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoKanoGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoKanoGaku3.Name = "txtKojoKanoGaku3"
        Me.txtKojoKanoGaku3.ReadOnly = True
        Me.txtKojoKanoGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoKanoGaku3.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoKanoGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoKanoGaku3.TabIndex = 65
        Me.txtKojoKanoGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKojoKanoGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoKanoGaku3.Value = Nothing
        '
        'txtYokukiKurikoshiGakuSoto3
        '
        Me.txtYokukiKurikoshiGakuSoto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiGakuSoto3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGakuSoto3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGakuSoto3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGakuSoto3.Location = New System.Drawing.Point(645, 203)
        Me.txtYokukiKurikoshiGakuSoto3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGakuSoto3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGakuSoto3.Name = "txtYokukiKurikoshiGakuSoto3"
        Me.txtYokukiKurikoshiGakuSoto3.ReadOnly = True
        Me.txtYokukiKurikoshiGakuSoto3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGakuSoto3.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGakuSoto3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGakuSoto3.TabIndex = 66
        Me.txtYokukiKurikoshiGakuSoto3.TabStop = False
        Me.txtYokukiKurikoshiGakuSoto3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGakuSoto3.Value = Nothing
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(1, 251)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine52.TabIndex = 2468
        Me.JalnorexLine52.TabStop = False
        '
        'txtYokukiKurikoshiGaku3
        '
        Me.txtYokukiKurikoshiGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiGaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiGaku3.Location = New System.Drawing.Point(645, 226)
        Me.txtYokukiKurikoshiGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiGaku3.Name = "txtYokukiKurikoshiGaku3"
        Me.txtYokukiKurikoshiGaku3.ReadOnly = True
        Me.txtYokukiKurikoshiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtYokukiKurikoshiGaku3.Size = New System.Drawing.Size(126, 20)
        Me.txtYokukiKurikoshiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiGaku3.TabIndex = 67
        Me.txtYokukiKurikoshiGaku3.TabStop = False
        Me.txtYokukiKurikoshiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiKurikoshiGaku3.Value = Nothing
        '
        'txtZenkiKurikoshiGaku3
        '
        Me.txtZenkiKurikoshiGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKurikoshiGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtZenkiKurikoshiGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKurikoshiGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiKurikoshiGaku3.Location = New System.Drawing.Point(205, 226)
        Me.txtZenkiKurikoshiGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKurikoshiGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKurikoshiGaku3.Name = "txtZenkiKurikoshiGaku3"
        Me.txtZenkiKurikoshiGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiKurikoshiGaku3.Size = New System.Drawing.Size(126, 20)
        Me.txtZenkiKurikoshiGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKurikoshiGaku3.TabIndex = 64
        Me.txtZenkiKurikoshiGaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtZenkiKurikoshiGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKurikoshiGaku3.Value = Nothing
        '
        'lblTokiTokiKojoKanoGaku
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblTokiTokiKojoKanoGaku.Appearance = Appearance16
        Me.lblTokiTokiKojoKanoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiTokiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTokiKojoKanoGaku.Location = New System.Drawing.Point(380, 688)
        Me.lblTokiTokiKojoKanoGaku.Name = "lblTokiTokiKojoKanoGaku"
        Me.lblTokiTokiKojoKanoGaku.Size = New System.Drawing.Size(149, 20)
        Me.lblTokiTokiKojoKanoGaku.TabIndex = 2464
        Me.lblTokiTokiKojoKanoGaku.Text = "別表六(二十四)「37」"
        '
        'lblTokiZenkiKurikoshiGaku
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokiZenkiKurikoshiGaku.Appearance = Appearance6
        Me.lblTokiZenkiKurikoshiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiZenkiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZenkiKurikoshiGaku.Location = New System.Drawing.Point(160, 688)
        Me.lblTokiZenkiKurikoshiGaku.Name = "lblTokiZenkiKurikoshiGaku"
        Me.lblTokiZenkiKurikoshiGaku.Size = New System.Drawing.Size(149, 20)
        Me.lblTokiZenkiKurikoshiGaku.TabIndex = 2463
        Me.lblTokiZenkiKurikoshiGaku.Text = "別表六(二十四)「34」"
        '
        'lblSubtotalTokiKojoKanoGaku
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSubtotalTokiKojoKanoGaku.Appearance = Appearance7
        Me.lblSubtotalTokiKojoKanoGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSubtotalTokiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubtotalTokiKojoKanoGaku.Location = New System.Drawing.Point(380, 634)
        Me.lblSubtotalTokiKojoKanoGaku.Name = "lblSubtotalTokiKojoKanoGaku"
        Me.lblSubtotalTokiKojoKanoGaku.Size = New System.Drawing.Size(149, 20)
        Me.lblSubtotalTokiKojoKanoGaku.TabIndex = 2462
        Me.lblSubtotalTokiKojoKanoGaku.Text = "別表六(二十四)「42」"
        '
        'lblTotalYokukiKurikoshiGaku
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTotalYokukiKurikoshiGaku.Appearance = Appearance12
        Me.lblTotalYokukiKurikoshiGaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotalYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalYokukiKurikoshiGaku.JustifyFull = True
        Me.lblTotalYokukiKurikoshiGaku.Location = New System.Drawing.Point(40, 754)
        Me.lblTotalYokukiKurikoshiGaku.Name = "lblTotalYokukiKurikoshiGaku"
        Me.lblTotalYokukiKurikoshiGaku.Size = New System.Drawing.Size(80, 20)
        Me.lblTotalYokukiKurikoshiGaku.TabIndex = 2461
        Me.lblTotalYokukiKurikoshiGaku.Text = "合計"
        '
        'lblToki
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblToki.Appearance = Appearance13
        Me.lblToki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToki.JustifyFull = True
        Me.lblToki.Location = New System.Drawing.Point(40, 700)
        Me.lblToki.Name = "lblToki"
        Me.lblToki.Size = New System.Drawing.Size(80, 20)
        Me.lblToki.TabIndex = 2460
        Me.lblToki.Text = "当期分"
        '
        'lblSubtotal
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSubtotal.Appearance = Appearance14
        Me.lblSubtotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSubtotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubtotal.Location = New System.Drawing.Point(20, 646)
        Me.lblSubtotal.Name = "lblSubtotal"
        Me.lblSubtotal.Size = New System.Drawing.Size(120, 20)
        Me.lblSubtotal.TabIndex = 2459
        Me.lblSubtotal.Text = "計"
        '
        'txtTotalYokukiKurikoshiGaku
        '
        Me.txtTotalYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTotalYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalYokukiKurikoshiGaku.Location = New System.Drawing.Point(645, 766)
        Me.txtTotalYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYokukiKurikoshiGaku.Name = "txtTotalYokukiKurikoshiGaku"
        Me.txtTotalYokukiKurikoshiGaku.ReadOnly = True
        Me.txtTotalYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYokukiKurikoshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTotalYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYokukiKurikoshiGaku.TabIndex = 117
        Me.txtTotalYokukiKurikoshiGaku.TabStop = False
        Me.txtTotalYokukiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalYokukiKurikoshiGaku.Value = Nothing
        '
        'lblTokiYokukiKurikoshiGakuSoto
        '
        Me.lblTokiYokukiKurikoshiGakuSoto.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokiYokukiKurikoshiGakuSoto.Appearance = Appearance15
        Me.lblTokiYokukiKurikoshiGakuSoto.AutoSize = True
        Me.lblTokiYokukiKurikoshiGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiYokukiKurikoshiGakuSoto.Location = New System.Drawing.Point(601, 689)
        Me.lblTokiYokukiKurikoshiGakuSoto.Name = "lblTokiYokukiKurikoshiGakuSoto"
        Me.lblTokiYokukiKurikoshiGakuSoto.Size = New System.Drawing.Size(21, 17)
        Me.lblTokiYokukiKurikoshiGakuSoto.TabIndex = 2450
        Me.lblTokiYokukiKurikoshiGakuSoto.Text = "外"
        '
        'txtTokiYokukiKurikoshiGakuSoto
        '
        Me.txtTokiYokukiKurikoshiGakuSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGakuSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiYokukiKurikoshiGakuSoto.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiYokukiKurikoshiGakuSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGakuSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGakuSoto.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGakuSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiYokukiKurikoshiGakuSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGakuSoto.Location = New System.Drawing.Point(645, 689)
        Me.txtTokiYokukiKurikoshiGakuSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiYokukiKurikoshiGakuSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiYokukiKurikoshiGakuSoto.Name = "txtTokiYokukiKurikoshiGakuSoto"
        Me.txtTokiYokukiKurikoshiGakuSoto.ReadOnly = True
        Me.txtTokiYokukiKurikoshiGakuSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiYokukiKurikoshiGakuSoto.Size = New System.Drawing.Size(126, 20)
        Me.txtTokiYokukiKurikoshiGakuSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGakuSoto.TabIndex = 115
        Me.txtTokiYokukiKurikoshiGakuSoto.TabStop = False
        Me.txtTokiYokukiKurikoshiGakuSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiYokukiKurikoshiGakuSoto.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(1, 737)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(819, 1)
        Me.JalnorexLine69.TabIndex = 2446
        Me.JalnorexLine69.TabStop = False
        '
        'txtTokiYokukiKurikoshiGaku
        '
        Me.txtTokiYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiYokukiKurikoshiGaku.Location = New System.Drawing.Point(645, 712)
        Me.txtTokiYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiYokukiKurikoshiGaku.Name = "txtTokiYokukiKurikoshiGaku"
        Me.txtTokiYokukiKurikoshiGaku.ReadOnly = True
        Me.txtTokiYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiYokukiKurikoshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTokiYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiYokukiKurikoshiGaku.TabIndex = 116
        Me.txtTokiYokukiKurikoshiGaku.TabStop = False
        Me.txtTokiYokukiKurikoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiYokukiKurikoshiGaku.Value = Nothing
        '
        'txtSubtotalYokukiKurikoshiGaku
        '
        Me.txtSubtotalYokukiKurikoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalYokukiKurikoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSubtotalYokukiKurikoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSubtotalYokukiKurikoshiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSubtotalYokukiKurikoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalYokukiKurikoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalYokukiKurikoshiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubtotalYokukiKurikoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSubtotalYokukiKurikoshiGaku.Location = New System.Drawing.Point(645, 658)
        Me.txtSubtotalYokukiKurikoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSubtotalYokukiKurikoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSubtotalYokukiKurikoshiGaku.Name = "txtSubtotalYokukiKurikoshiGaku"
        Me.txtSubtotalYokukiKurikoshiGaku.ReadOnly = True
        Me.txtSubtotalYokukiKurikoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSubtotalYokukiKurikoshiGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSubtotalYokukiKurikoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSubtotalYokukiKurikoshiGaku.TabIndex = 112
    End Sub

End Class
