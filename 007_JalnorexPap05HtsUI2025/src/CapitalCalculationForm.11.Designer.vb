Partial Class frmHtsC06x05x02x03
    Inherits frmHtsTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        '
        'lblTokuteiKogaishaKabushikiKojoGaku
        '
        Me.lblTokuteiKogaishaKabushikiKojoGaku.Location = New System.Drawing.Point(7, 240)
        Me.lblTokuteiKogaishaKabushikiKojoGaku.Name = "lblTokuteiKogaishaKabushikiKojoGaku"
        Me.lblTokuteiKogaishaKabushikiKojoGaku.Size = New System.Drawing.Size(232, 16)
        Me.lblTokuteiKogaishaKabushikiKojoGaku.TabIndex = 341
        Me.lblTokuteiKogaishaKabushikiKojoGaku.Text = "特定子会社の株式又は出資に係る控除額"
        '
        'lblTokuteiAmbunShihonkin
        '
        Me.lblTokuteiAmbunShihonkin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokuteiAmbunShihonkin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokuteiAmbunShihonkin.Location = New System.Drawing.Point(7, 200)
        Me.lblTokuteiAmbunShihonkin.Name = "lblTokuteiAmbunShihonkin"
        Me.lblTokuteiAmbunShihonkin.Size = New System.Drawing.Size(168, 16)
        Me.lblTokuteiAmbunShihonkin.TabIndex = 340
        Me.lblTokuteiAmbunShihonkin.Text = "月数按分後の資本金等の額"
        '
        'lblShunyuOtherShihon2
        '
        Me.lblShunyuOtherShihon2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuOtherShihon2.Location = New System.Drawing.Point(168, 128)
        Me.lblShunyuOtherShihon2.Name = "lblShunyuOtherShihon2"
        Me.lblShunyuOtherShihon2.Size = New System.Drawing.Size(88, 16)
        Me.lblShunyuOtherShihon2.TabIndex = 339
        Me.lblShunyuOtherShihon2.Text = "①×③／④"
        '
        'lblShunyuOtherShihon
        '
        Me.lblShunyuOtherShihon.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuOtherShihon.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuOtherShihon.Location = New System.Drawing.Point(7, 112)
        Me.lblShunyuOtherShihon.Name = "lblShunyuOtherShihon"
        Me.lblShunyuOtherShihon.Size = New System.Drawing.Size(256, 16)
        Me.lblShunyuOtherShihon.TabIndex = 338
        Me.lblShunyuOtherShihon.Text = "収入金額課税事業以外の事業に係る資本金等の額"
        '
        'lblShunyuShihonkin
        '
        Me.lblShunyuShihonkin.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuShihonkin.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuShihonkin.Location = New System.Drawing.Point(7, 72)
        Me.lblShunyuShihonkin.Name = "lblShunyuShihonkin"
        Me.lblShunyuShihonkin.Size = New System.Drawing.Size(104, 16)
        Me.lblShunyuShihonkin.TabIndex = 336
        Me.lblShunyuShihonkin.Text = "資本金等の額"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.DoubleRight
        Me.JalnorexLine28.Location = New System.Drawing.Point(422, 392)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(388, 121)
        Me.JalnorexLine28.TabIndex = 335
        Me.JalnorexLine28.TabStop = False
        '
        'txtHikazeiKimatsuJugyosha
        '
        Me.txtHikazeiKimatsuJugyosha.BackColor = System.Drawing.Color.White
        Me.txtHikazeiKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiKimatsuJugyosha.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtHikazeiKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtHikazeiKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtHikazeiKimatsuJugyosha.Location = New System.Drawing.Point(677, 370)
        Me.txtHikazeiKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHikazeiKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiKimatsuJugyosha.Name = "txtHikazeiKimatsuJugyosha"
        Me.txtHikazeiKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikazeiKimatsuJugyosha.Size = New System.Drawing.Size(130, 21)
        Me.txtHikazeiKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKimatsuJugyosha.TabIndex = 4
        Me.txtHikazeiKimatsuJugyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiKimatsuJugyosha.Value = Nothing
        '
        'txtHikazeiJigyoKimatsuJugyosha
        '
        Me.txtHikazeiJigyoKimatsuJugyosha.BackColor = System.Drawing.Color.White
        Me.txtHikazeiJigyoKimatsuJugyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiJigyoKimatsuJugyosha.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtHikazeiJigyoKimatsuJugyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtHikazeiJigyoKimatsuJugyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiJigyoKimatsuJugyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiJigyoKimatsuJugyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtHikazeiJigyoKimatsuJugyosha.Location = New System.Drawing.Point(677, 330)
        Me.txtHikazeiJigyoKimatsuJugyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtHikazeiJigyoKimatsuJugyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiJigyoKimatsuJugyosha.Name = "txtHikazeiJigyoKimatsuJugyosha"
        Me.txtHikazeiJigyoKimatsuJugyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikazeiJigyoKimatsuJugyosha.Size = New System.Drawing.Size(130, 21)
        Me.txtHikazeiJigyoKimatsuJugyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiJigyoKimatsuJugyosha.TabIndex = 3
        Me.txtHikazeiJigyoKimatsuJugyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiJigyoKimatsuJugyosha.Value = Nothing
        '
        'txtTokuteiFukakachiRate
        '
        Me.txtTokuteiFukakachiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiFukakachiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiFukakachiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtTokuteiFukakachiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###", "", "", "-", "", "", "")
        Me.txtTokuteiFukakachiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiFukakachiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiFukakachiRate.Format = New GrapeCity.Win.Input.NumberFormat("###", "", "", "-", "", "", "")
        Me.txtTokuteiFukakachiRate.Location = New System.Drawing.Point(717, 250)
        Me.txtTokuteiFukakachiRate.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.txtTokuteiFukakachiRate.MinValue = New Decimal(New Integer() {999, 0, 0, -2147483648})
        Me.txtTokuteiFukakachiRate.Name = "txtTokuteiFukakachiRate"
        Me.txtTokuteiFukakachiRate.ReadOnly = True
        Me.txtTokuteiFukakachiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiFukakachiRate.Size = New System.Drawing.Size(60, 21)
        Me.txtTokuteiFukakachiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiFukakachiRate.TabIndex = 0
        Me.txtTokuteiFukakachiRate.TabStop = False
        Me.txtTokuteiFukakachiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiFukakachiRate.Value = Nothing
        '
        'txtKojoTotal
        '
        Me.txtKojoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtKojoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoTotal.Location = New System.Drawing.Point(290, 491)
        Me.txtKojoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoTotal.Name = "txtKojoTotal"
        Me.txtKojoTotal.ReadOnly = True
        Me.txtKojoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoTotal.Size = New System.Drawing.Size(130, 21)
        Me.txtKojoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoTotal.TabIndex = 0
        Me.txtKojoTotal.TabStop = False
        Me.txtKojoTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoTotal.Value = Nothing
        '
        'txtKazeiStandardTokureiKojoGaku
        '
        Me.txtKazeiStandardTokureiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardTokureiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardTokureiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtKazeiStandardTokureiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardTokureiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardTokureiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardTokureiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardTokureiKojoGaku.Location = New System.Drawing.Point(290, 450)
        Me.txtKazeiStandardTokureiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardTokureiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardTokureiKojoGaku.Name = "txtKazeiStandardTokureiKojoGaku"
        Me.txtKazeiStandardTokureiKojoGaku.ReadOnly = True
        Me.txtKazeiStandardTokureiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardTokureiKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtKazeiStandardTokureiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardTokureiKojoGaku.TabIndex = 0
        Me.txtKazeiStandardTokureiKojoGaku.TabStop = False
        Me.txtKazeiStandardTokureiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardTokureiKojoGaku.Value = Nothing
        '
        'txtHikazeiKojoGaku
        '
        Me.txtHikazeiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikazeiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtHikazeiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikazeiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikazeiKojoGaku.Location = New System.Drawing.Point(290, 410)
        Me.txtHikazeiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiKojoGaku.Name = "txtHikazeiKojoGaku"
        Me.txtHikazeiKojoGaku.ReadOnly = True
        Me.txtHikazeiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikazeiKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtHikazeiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiKojoGaku.TabIndex = 0
        Me.txtHikazeiKojoGaku.TabStop = False
        Me.txtHikazeiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikazeiKojoGaku.Value = Nothing
        '
        'txtReSashihikiGaku
        '
        Me.txtReSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtReSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtReSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtReSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtReSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtReSashihikiGaku.Location = New System.Drawing.Point(290, 370)
        Me.txtReSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtReSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtReSashihikiGaku.Name = "txtReSashihikiGaku"
        Me.txtReSashihikiGaku.ReadOnly = True
        Me.txtReSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtReSashihikiGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtReSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtReSashihikiGaku.TabIndex = 0
        Me.txtReSashihikiGaku.TabStop = False
        Me.txtReSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtReSashihikiGaku.Value = Nothing
        '
        'txtTokuteiForeignJigyoKojoGaku
        '
        Me.txtTokuteiForeignJigyoKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiForeignJigyoKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiForeignJigyoKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtTokuteiForeignJigyoKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiForeignJigyoKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiForeignJigyoKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiForeignJigyoKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiForeignJigyoKojoGaku.Location = New System.Drawing.Point(290, 330)
        Me.txtTokuteiForeignJigyoKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiForeignJigyoKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiForeignJigyoKojoGaku.Name = "txtTokuteiForeignJigyoKojoGaku"
        Me.txtTokuteiForeignJigyoKojoGaku.ReadOnly = True
        Me.txtTokuteiForeignJigyoKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiForeignJigyoKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokuteiForeignJigyoKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiForeignJigyoKojoGaku.TabIndex = 0
        Me.txtTokuteiForeignJigyoKojoGaku.TabStop = False
        Me.txtTokuteiForeignJigyoKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiForeignJigyoKojoGaku.Value = Nothing
        '
        'txtSashihikiGaku
        '
        Me.txtSashihikiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtSashihikiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiGaku.Location = New System.Drawing.Point(290, 290)
        Me.txtSashihikiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiGaku.Name = "txtSashihikiGaku"
        Me.txtSashihikiGaku.ReadOnly = True
        Me.txtSashihikiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtSashihikiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiGaku.TabIndex = 0
        Me.txtSashihikiGaku.TabStop = False
        Me.txtSashihikiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiGaku.Value = Nothing
        '
        'txtTokuteiKogaishaKabushikiKojoGaku
        '
        Me.txtTokuteiKogaishaKabushikiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiKogaishaKabushikiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiKogaishaKabushikiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtTokuteiKogaishaKabushikiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKogaishaKabushikiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Location = New System.Drawing.Point(290, 250)
        Me.txtTokuteiKogaishaKabushikiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiKogaishaKabushikiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Name = "txtTokuteiKogaishaKabushikiKojoGaku"
        Me.txtTokuteiKogaishaKabushikiKojoGaku.ReadOnly = True
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiKogaishaKabushikiKojoGaku.TabIndex = 0
        Me.txtTokuteiKogaishaKabushikiKojoGaku.TabStop = False
        Me.txtTokuteiKogaishaKabushikiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiKogaishaKabushikiKojoGaku.Value = Nothing
        '
        'txtTokuteiAmbunShihonkin
        '
        Me.txtTokuteiAmbunShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiAmbunShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiAmbunShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtTokuteiAmbunShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiAmbunShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiAmbunShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiAmbunShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokuteiAmbunShihonkin.Location = New System.Drawing.Point(290, 210)
        Me.txtTokuteiAmbunShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokuteiAmbunShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokuteiAmbunShihonkin.Name = "txtTokuteiAmbunShihonkin"
        Me.txtTokuteiAmbunShihonkin.ReadOnly = True
        Me.txtTokuteiAmbunShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokuteiAmbunShihonkin.Size = New System.Drawing.Size(130, 21)
        Me.txtTokuteiAmbunShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiAmbunShihonkin.TabIndex = 0
        Me.txtTokuteiAmbunShihonkin.TabStop = False
        Me.txtTokuteiAmbunShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokuteiAmbunShihonkin.Value = Nothing
        '
        'txtShunyuKimatsuJigyoshaTotal
        '
        Me.txtShunyuKimatsuJigyoshaTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuKimatsuJigyoshaTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtShunyuKimatsuJigyoshaTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShunyuKimatsuJigyoshaTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuKimatsuJigyoshaTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuKimatsuJigyoshaTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShunyuKimatsuJigyoshaTotal.Location = New System.Drawing.Point(677, 122)
        Me.txtShunyuKimatsuJigyoshaTotal.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShunyuKimatsuJigyoshaTotal.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuKimatsuJigyoshaTotal.Name = "txtShunyuKimatsuJigyoshaTotal"
        Me.txtShunyuKimatsuJigyoshaTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuKimatsuJigyoshaTotal.Size = New System.Drawing.Size(130, 21)
        Me.txtShunyuKimatsuJigyoshaTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuKimatsuJigyoshaTotal.TabIndex = 2
        Me.txtShunyuKimatsuJigyoshaTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuKimatsuJigyoshaTotal.Value = Nothing
        '
        'txtShunyuOtherKimatsuJigyosha
        '
        Me.txtShunyuOtherKimatsuJigyosha.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuOtherKimatsuJigyosha.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtShunyuOtherKimatsuJigyosha.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtShunyuOtherKimatsuJigyosha.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuOtherKimatsuJigyosha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuOtherKimatsuJigyosha.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "-", "", "", "")
        Me.txtShunyuOtherKimatsuJigyosha.Location = New System.Drawing.Point(677, 82)
        Me.txtShunyuOtherKimatsuJigyosha.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtShunyuOtherKimatsuJigyosha.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuOtherKimatsuJigyosha.Name = "txtShunyuOtherKimatsuJigyosha"
        Me.txtShunyuOtherKimatsuJigyosha.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuOtherKimatsuJigyosha.Size = New System.Drawing.Size(130, 21)
        Me.txtShunyuOtherKimatsuJigyosha.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuOtherKimatsuJigyosha.TabIndex = 1
        Me.txtShunyuOtherKimatsuJigyosha.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuOtherKimatsuJigyosha.Value = Nothing
        '
        'txtShunyuOtherShihon
        '
        Me.txtShunyuOtherShihon.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuOtherShihon.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuOtherShihon.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAndDisplayString
        Me.txtShunyuOtherShihon.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
    End Sub

End Class
