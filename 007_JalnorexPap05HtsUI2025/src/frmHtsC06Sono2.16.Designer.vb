Partial Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''     デザイナで必要なメソッドです。
    '''     コード エディタを使用して変更しないでください。
    ''' </summary>
    '''-----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()

        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'RowNumber38Label
        '
        Me.RowNumber38Label.Text = "39"
        Me.RowNumber38Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShihonSogaku
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblD3ShihonSogaku.Appearance = appearance8
        Me.lblD3ShihonSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShihonSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonSogaku.JustifyFull = True
        Me.lblD3ShihonSogaku.Location = New System.Drawing.Point(55, 915)
        Me.lblD3ShihonSogaku.Name = "lblD3ShihonSogaku"
        Me.lblD3ShihonSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD3ShihonSogaku.TabIndex = 1758
        Me.lblD3ShihonSogaku.Text = "資本金等の額総額"
        '
        'lblD3Shihon
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblD3Shihon.Appearance = appearance2
        Me.lblD3Shihon.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shihon.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shihon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shihon.JustifyFull = True
        Me.lblD3Shihon.Location = New System.Drawing.Point(55, 947)
        Me.lblD3Shihon.Name = "lblD3Shihon"
        Me.lblD3Shihon.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Shihon.TabIndex = 2611
        Me.lblD3Shihon.Text = "資本金等の額"
        '
        'lblD3ShunyuSogaku
        '
        appearance4.TextVAlignAsString = "Middle"
        Me.lblD3ShunyuSogaku.Appearance = appearance4
        Me.lblD3ShunyuSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShunyuSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShunyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuSogaku.JustifyFull = True
        Me.lblD3ShunyuSogaku.Location = New System.Drawing.Point(55, 979)
        Me.lblD3ShunyuSogaku.Name = "lblD3ShunyuSogaku"
        Me.lblD3ShunyuSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD3ShunyuSogaku.TabIndex = 2612
        Me.lblD3ShunyuSogaku.Text = "収入金額総額"
        '
        'lblD3Shunyu
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblD3Shunyu.Appearance = appearance5
        Me.lblD3Shunyu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shunyu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shunyu.JustifyFull = True
        Me.lblD3Shunyu.Location = New System.Drawing.Point(55, 1011)
        Me.lblD3Shunyu.Name = "lblD3Shunyu"
        Me.lblD3Shunyu.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Shunyu.TabIndex = 2613
        Me.lblD3Shunyu.Text = "収入金額"
        '
        'RowNumber39Label
        '
        Me.RowNumber39Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber39Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber39Label.IsEllipse = True
        Me.RowNumber39Label.Location = New System.Drawing.Point(159, 791)
        Me.RowNumber39Label.Name = "lblNo39"
        Me.RowNumber39Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber39Label.TabIndex = 2615
        Me.RowNumber39Label.TabStop = False
        Me.RowNumber39Label.Text = "40"
        Me.RowNumber39Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber40Label
        '
        Me.RowNumber40Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber40Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber40Label.IsEllipse = True
        Me.RowNumber40Label.Location = New System.Drawing.Point(159, 823)
        Me.RowNumber40Label.Name = "lblNo40"
        Me.RowNumber40Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber40Label.TabIndex = 2616
        Me.RowNumber40Label.TabStop = False
        Me.RowNumber40Label.Text = "41"
        Me.RowNumber40Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber41Label
        '
        Me.RowNumber41Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber41Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber41Label.IsEllipse = True
        Me.RowNumber41Label.Location = New System.Drawing.Point(159, 855)
        Me.RowNumber41Label.Name = "lblNo41"
        Me.RowNumber41Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber41Label.TabIndex = 2617
        Me.RowNumber41Label.TabStop = False
        Me.RowNumber41Label.Text = "42"
        Me.RowNumber41Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber42Label
        '
        Me.RowNumber42Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber42Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber42Label.IsEllipse = True
        Me.RowNumber42Label.Location = New System.Drawing.Point(159, 887)
        Me.RowNumber42Label.Name = "lblNo42"
        Me.RowNumber42Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber42Label.TabIndex = 2618
        Me.RowNumber42Label.TabStop = False
        Me.RowNumber42Label.Text = "43"
        Me.RowNumber42Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber43Label
        '
        Me.RowNumber43Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber43Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber43Label.IsEllipse = True
        Me.RowNumber43Label.Location = New System.Drawing.Point(159, 918)
        Me.RowNumber43Label.Name = "lblNo43"
        Me.RowNumber43Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber43Label.TabIndex = 2619
        Me.RowNumber43Label.TabStop = False
        Me.RowNumber43Label.Text = "44"
        Me.RowNumber43Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber44Label
        '
        Me.RowNumber44Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber44Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber44Label.IsEllipse = True
        Me.RowNumber44Label.Location = New System.Drawing.Point(159, 950)
        Me.RowNumber44Label.Name = "lblNo44"
        Me.RowNumber44Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber44Label.TabIndex = 2620
        Me.RowNumber44Label.TabStop = False
        Me.RowNumber44Label.Text = "45"
        Me.RowNumber44Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber45Label
        '
        Me.RowNumber45Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber45Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber45Label.IsEllipse = True
        Me.RowNumber45Label.Location = New System.Drawing.Point(159, 982)
        Me.RowNumber45Label.Name = "lblNo45"
        Me.RowNumber45Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber45Label.TabIndex = 2621
        Me.RowNumber45Label.TabStop = False
        Me.RowNumber45Label.Text = "46"
        Me.RowNumber45Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine103.Location = New System.Drawing.Point(53, 881)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(452, 1)
        Me.JalnorexLine103.TabIndex = 2485
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine70.Location = New System.Drawing.Point(34, 911)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(470, 1)
        Me.JalnorexLine70.TabIndex = 2591
        Me.JalnorexLine70.TabStop = False
        '
        'txtD3ShotokuwariSogaku
        '
        Me.txtD3ShotokuwariSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShotokuwariSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariSogaku.Location = New System.Drawing.Point(187, 791)
        Me.txtD3ShotokuwariSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariSogaku.Name = "txtD3ShotokuwariSogaku"
        Me.txtD3ShotokuwariSogaku.ReadOnly = True
        Me.txtD3ShotokuwariSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShotokuwariSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariSogaku.TabIndex = 2630
        Me.txtD3ShotokuwariSogaku.TabStop = False
        Me.txtD3ShotokuwariSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuwariSogaku.Value = Nothing
        '
        'txtD3ShotokuwariKazeiGaku
        '
        Me.txtD3ShotokuwariKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShotokuwariKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazeiGaku.Location = New System.Drawing.Point(187, 824)
        Me.txtD3ShotokuwariKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariKazeiGaku.Name = "txtD3ShotokuwariKazeiGaku"
        Me.txtD3ShotokuwariKazeiGaku.ReadOnly = True
        Me.txtD3ShotokuwariKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShotokuwariKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazeiGaku.TabIndex = 2631
        Me.txtD3ShotokuwariKazeiGaku.TabStop = False
        Me.txtD3ShotokuwariKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuwariKazeiGaku.Value = Nothing
        '
        'txtD3ShunyuSogaku
        '
        Me.txtD3ShunyuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShunyuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuSogaku.Location = New System.Drawing.Point(187, 982)
        Me.txtD3ShunyuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuSogaku.Name = "txtD3ShunyuSogaku"
        Me.txtD3ShunyuSogaku.ReadOnly = True
        Me.txtD3ShunyuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuSogaku.TabIndex = 2636
        Me.txtD3ShunyuSogaku.TabStop = False
        Me.txtD3ShunyuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShunyuSogaku.Value = Nothing
        '
        'txtD3ShunyuKazeiGaku
        '
        Me.txtD3ShunyuKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShunyuKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuKazeiGaku.Location = New System.Drawing.Point(187, 1014)
        Me.txtD3ShunyuKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuKazeiGaku.Name = "txtD3ShunyuKazeiGaku"
        Me.txtD3ShunyuKazeiGaku.ReadOnly = True
        Me.txtD3ShunyuKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuKazeiGaku.TabIndex = 2637
        Me.txtD3ShunyuKazeiGaku.TabStop = False
        Me.txtD3ShunyuKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShunyuKazeiGaku.Value = Nothing
        '
        'txtD3ShotokuwariZeiGaku
        '
        Me.txtD3ShotokuwariZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShotokuwariZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiGaku.Location = New System.Drawing.Point(392, 824)
        Me.txtD3ShotokuwariZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariZeiGaku.Name = "txtD3ShotokuwariZeiGaku"
        Me.txtD3ShotokuwariZeiGaku.ReadOnly = True
        Me.txtD3ShotokuwariZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShotokuwariZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiGaku.TabIndex = 2638
        Me.txtD3ShotokuwariZeiGaku.TabStop = False
        Me.txtD3ShotokuwariZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShotokuwariZeiGaku.Value = Nothing
        '
        'txtD3ShunyuZeiGaku
        '
        Me.txtD3ShunyuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtD3ShunyuZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuZeiGaku.Location = New System.Drawing.Point(392, 1014)
        Me.txtD3ShunyuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuZeiGaku.Name = "txtD3ShunyuZeiGaku"
        Me.txtD3ShunyuZeiGaku.ReadOnly = True
        Me.txtD3ShunyuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ShunyuZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiGaku.TabIndex = 2641
        Me.txtD3ShunyuZeiGaku.TabStop = False
        Me.txtD3ShunyuZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ShunyuZeiGaku.Value = Nothing
        '
        'lblJigyoZeiTotal3
        '
        Me.lblJigyoZeiTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal3.IsEllipse = True
        Me.lblJigyoZeiTotal3.Location = New System.Drawing.Point(28, 1055)
        Me.lblJigyoZeiTotal3.Name = "lblJigyoZeiTotal3"
        Me.lblJigyoZeiTotal3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal3.TabIndex = 2696
        Me.lblJigyoZeiTotal3.TabStop = False
        Me.lblJigyoZeiTotal3.Text = "32"
        Me.lblJigyoZeiTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal4
        '
        Me.lblJigyoZeiTotal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal4.IsEllipse = True
        Me.lblJigyoZeiTotal4.Location = New System.Drawing.Point(78, 1055)
        Me.lblJigyoZeiTotal4.Name = "lblJigyoZeiTotal4"
        Me.lblJigyoZeiTotal4.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal4.TabIndex = 2697
        Me.lblJigyoZeiTotal4.TabStop = False
        Me.lblJigyoZeiTotal4.Text = "33"
        Me.lblJigyoZeiTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal6
        '
        Me.lblJigyoZeiTotal6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal6.IsEllipse = True
        Me.lblJigyoZeiTotal6.Location = New System.Drawing.Point(159, 1055)
        Me.lblJigyoZeiTotal6.Name = "lblJigyoZeiTotal6"
        Me.lblJigyoZeiTotal6.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal6.TabIndex = 2698
        Me.lblJigyoZeiTotal6.TabStop = False
        Me.lblJigyoZeiTotal6.Text = "37"
        Me.lblJigyoZeiTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal5
        '
        Me.lblJigyoZeiTotal5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal5.IsEllipse = True
        Me.lblJigyoZeiTotal5.Location = New System.Drawing.Point(122, 1055)
        Me.lblJigyoZeiTotal5.Name = "lblJigyoZeiTotal5"
        Me.lblJigyoZeiTotal5.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal5.TabIndex = 2699
        Me.lblJigyoZeiTotal5.TabStop = False
        Me.lblJigyoZeiTotal5.Text = "35"
        Me.lblJigyoZeiTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal8
        '
        Me.lblJigyoZeiTotal8.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal8.IsEllipse = True
        Me.lblJigyoZeiTotal8.Location = New System.Drawing.Point(234, 1055)
        Me.lblJigyoZeiTotal8.Name = "lblJigyoZeiTotal8"
        Me.lblJigyoZeiTotal8.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal8.TabIndex = 2701
        Me.lblJigyoZeiTotal8.TabStop = False
        Me.lblJigyoZeiTotal8.Text = "41"
        Me.lblJigyoZeiTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal9
        '
        Me.lblJigyoZeiTotal9.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal9.IsEllipse = True
        Me.lblJigyoZeiTotal9.Location = New System.Drawing.Point(270, 1055)
        Me.lblJigyoZeiTotal9.Name = "lblJigyoZeiTotal9"
        Me.lblJigyoZeiTotal9.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal9.TabIndex = 2702
        Me.lblJigyoZeiTotal9.TabStop = False
        Me.lblJigyoZeiTotal9.Text = "43"
        Me.lblJigyoZeiTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal10
        '
        Me.lblJigyoZeiTotal10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal10.IsEllipse = True
        Me.lblJigyoZeiTotal10.Location = New System.Drawing.Point(308, 1055)
        Me.lblJigyoZeiTotal10.Name = "lblJigyoZeiTotal10"
        Me.lblJigyoZeiTotal10.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal10.TabIndex = 2703
        Me.lblJigyoZeiTotal10.TabStop = False
        Me.lblJigyoZeiTotal10.Text = "45"
        Me.lblJigyoZeiTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal11
        '
        Me.lblJigyoZeiTotal11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal11.IsEllipse = True
        Me.lblJigyoZeiTotal11.Location = New System.Drawing.Point(342, 1055)
        Me.lblJigyoZeiTotal11.Name = "lblJigyoZeiTotal11"
        Me.lblJigyoZeiTotal11.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal11.TabIndex = 2704
        Me.lblJigyoZeiTotal11.TabStop = False
        Me.lblJigyoZeiTotal11.Text = "47"
        Me.lblJigyoZeiTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber46Label
        '
        Me.RowNumber46Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber46Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber46Label.IsEllipse = True
        Me.RowNumber46Label.Location = New System.Drawing.Point(159, 1014)
        Me.RowNumber46Label.Name = "lblNo46"
        Me.RowNumber46Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber46Label.TabIndex = 2705
        Me.RowNumber46Label.TabStop = False
        Me.RowNumber46Label.Text = "47"
        Me.RowNumber46Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber48Label
        '
        Me.RowNumber48Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber48Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber48Label.IsEllipse = True
        Me.RowNumber48Label.Location = New System.Drawing.Point(110, 1078)
        Me.RowNumber48Label.Name = "lblNo48"
        Me.RowNumber48Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber48Label.TabIndex = 2706
        Me.RowNumber48Label.TabStop = False
        Me.RowNumber48Label.Text = "49"
        Me.RowNumber48Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RowNumber50Label
        '
        Me.RowNumber50Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber50Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber50Label.IsEllipse = True
        Me.RowNumber50Label.Location = New System.Drawing.Point(110, 1110)
        Me.RowNumber50Label.Name = "lblNo50"
        Me.RowNumber50Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber50Label.TabIndex = 2707
        Me.RowNumber50Label.TabStop = False
        Me.RowNumber50Label.Text = "51"
        Me.RowNumber50Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasokeiriKojogaku
        '
        appearance7.TextVAlignAsString = "Middle"
        Me.lblKasokeiriKojogaku.Appearance = appearance7
        Me.lblKasokeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasokeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasokeiriKojogaku.Location = New System.Drawing.Point(257, 1076)
        Me.lblKasokeiriKojogaku.Name = "lblKasokeiriKojogaku"
        Me.lblKasokeiriKojogaku.Size = New System.Drawing.Size(100, 27)
        Me.lblKasokeiriKojogaku.TabIndex = 2715
        Me.lblKasokeiriKojogaku.Text = "仮装経理に基づく事業税額の控除額"
        '
        'JalnorexLine155
        '
        Me.JalnorexLine155.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Alternating
        Me.JalnorexLine155.Location = New System.Drawing.Point(134, 1072)
        Me.JalnorexLine155.Name = "JalnorexLine155"
        Me.JalnorexLine155.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine155.TabIndex = 2716
        Me.JalnorexLine155.TabStop = False
        '
        'lblJigyoTokuteiKifuKojoGaku
        '
        appearance1.TextVAlignAsString = "Top"
        Me.lblJigyoTokuteiKifuKojoGaku.Appearance = appearance1
        Me.lblJigyoTokuteiKifuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTokuteiKifuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblJigyoTokuteiKifuKojoGaku.Location = New System.Drawing.Point(3, 1077)
        Me.lblJigyoTokuteiKifuKojoGaku.Name = "lblJigyoTokuteiKifuKojoGaku"
        Me.lblJigyoTokuteiKifuKojoGaku.Size = New System.Drawing.Size(103, 22)
        Me.lblJigyoTokuteiKifuKojoGaku.TabIndex = 2717
        Me.lblJigyoTokuteiKifuKojoGaku.Text = "事業税の特定寄附金税額控除額"
        '
        'RowNumber47Label
        '
        Me.RowNumber47Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber47Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber47Label.IsEllipse = True
        Me.RowNumber47Label.Location = New System.Drawing.Point(363, 1046)
        Me.RowNumber47Label.Name = "lblNo47"
        Me.RowNumber47Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber47Label.TabIndex = 2718
        Me.RowNumber47Label.TabStop = False
        Me.RowNumber47Label.Text = "48"
        Me.RowNumber47Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtJigyoTokuteiKifuKojoGaku
        '
        Me.txtJigyoTokuteiKifuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtJigyoTokuteiKifuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTokuteiKifuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNull
        Me.txtJigyoTokuteiKifuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoTokuteiKifuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    End Sub

End Class
