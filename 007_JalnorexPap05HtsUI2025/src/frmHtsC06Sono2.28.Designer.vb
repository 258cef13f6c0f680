Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '  メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart24()
        Dim appearance428 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance429 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance430 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance431 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance432 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance433 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance434 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKakuteiToukiHojinZeiwariGaku
        '
        Me.txtKakuteiToukiHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKakuteiToukiHojinZeiwariGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariGaku.TabIndex = 25
        Me.txtKakuteiToukiHojinZeiwariGaku.TabStop = False
        Me.txtKakuteiToukiHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKakuteiToukiHojinZeiwariGaku.Value = Nothing
        '
        'txtKintowariKakuteiKintowariGaku
        '
        Me.txtKintowariKakuteiKintowariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariKakuteiKintowariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariKakuteiKintowariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintowariKakuteiKintowariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariKakuteiKintowariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintowariKakuteiKintowariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKintowariKakuteiKintowariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKintowariKakuteiKintowariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariGaku.Location = New System.Drawing.Point(711, 992)
        Me.txtKintowariKakuteiKintowariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariKakuteiKintowariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariKakuteiKintowariGaku.Name = "txtKintowariKakuteiKintowariGaku"
        Me.txtKintowariKakuteiKintowariGaku.ReadOnly = True
        Me.txtKintowariKakuteiKintowariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKintowariKakuteiKintowariGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKintowariKakuteiKintowariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariGaku.TabIndex = 31
        Me.txtKintowariKakuteiKintowariGaku.TabStop = False
        Me.txtKintowariKakuteiKintowariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintowariKakuteiKintowariGaku.Value = Nothing
        '
        'txtKintowariKakuteiKintowariChukanGaku
        '
        Me.txtKintowariKakuteiKintowariChukanGaku.BackColor = System.Drawing.Color.White
        Me.txtKintowariKakuteiKintowariChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintowariKakuteiKintowariChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintowariKakuteiKintowariChukanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKintowariKakuteiKintowariChukanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKintowariKakuteiKintowariChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKintowariKakuteiKintowariChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKintowariKakuteiKintowariChukanGaku.Location = New System.Drawing.Point(711, 977)
        Me.txtKintowariKakuteiKintowariChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintowariKakuteiKintowariChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintowariKakuteiKintowariChukanGaku.Name = "txtKintowariKakuteiKintowariChukanGaku"
        Me.txtKintowariKakuteiKintowariChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKintowariKakuteiKintowariChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKintowariKakuteiKintowariChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKintowariKakuteiKintowariChukanGaku.TabIndex = 30
        Me.txtKintowariKakuteiKintowariChukanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintowariKakuteiKintowariChukanGaku.Value = Nothing
        '
        'txtKakuteiToukiHojinZeiwariChukanGaku
        '
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.BackColor = System.Drawing.Color.White
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Location = New System.Drawing.Point(711, 819)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Name = "txtKakuteiToukiHojinZeiwariChukanGaku"
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.TabIndex = 24
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKakuteiToukiHojinZeiwariChukanGaku.Value = Nothing
        '
        'txtKakuteiToukiJigyoZeiGaku
        '
        Me.txtKakuteiToukiJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKakuteiToukiJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiToukiJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKakuteiToukiJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKakuteiToukiJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKakuteiToukiJigyoZeiGaku.Location = New System.Drawing.Point(392, 1120)
        Me.txtKakuteiToukiJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiToukiJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiToukiJigyoZeiGaku.Name = "txtKakuteiToukiJigyoZeiGaku"
        Me.txtKakuteiToukiJigyoZeiGaku.ReadOnly = True
        Me.txtKakuteiToukiJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKakuteiToukiJigyoZeiGaku.Size = New System.Drawing.Size(108, 14)
        Me.txtKakuteiToukiJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiToukiJigyoZeiGaku.TabIndex = 49
        Me.txtKakuteiToukiJigyoZeiGaku.Value = Nothing
        '
        'lblSashihiki3
        '
        appearance428.TextHAlignAsString = "Center"
        appearance428.TextVAlignAsString = "Middle"
        Me.lblSashihiki3.Appearance = appearance428
        Me.lblSashihiki3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihiki3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihiki3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki3.Location = New System.Drawing.Point(44, 1805)
        Me.lblSashihiki3.Name = "lblSashihiki3"
        Me.lblSashihiki3.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihiki3.TabIndex = 3190
        Me.lblSashihiki3.Text = "－"
        '
        'lblSashihiki4
        '
        Me.lblSashihiki4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihiki4.IsEllipse = True
        Me.lblSashihiki4.Location = New System.Drawing.Point(60, 1803)
        Me.lblSashihiki4.Name = "lblSashihiki4"
        Me.lblSashihiki4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihiki4.TabIndex = 3189
        Me.lblSashihiki4.TabStop = False
        Me.lblSashihiki4.Text = "74"
        Me.lblSashihiki4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihiki2
        '
        Me.lblSashihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihiki2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihiki2.IsEllipse = True
        Me.lblSashihiki2.Location = New System.Drawing.Point(30, 1803)
        Me.lblSashihiki2.Name = "lblSashihiki2"
        Me.lblSashihiki2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihiki2.TabIndex = 3188
        Me.lblSashihiki2.TabStop = False
        Me.lblSashihiki2.Text = "73"
        Me.lblSashihiki2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1ShotokuwariZeiTotal
        '
        Me.txtD1ShotokuwariZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtD1ShotokuwariZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariZeiTotal.Location = New System.Drawing.Point(392, 535)
        Me.txtD1ShotokuwariZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariZeiTotal.Name = "txtD1ShotokuwariZeiTotal"
        Me.txtD1ShotokuwariZeiTotal.ReadOnly = True
        Me.txtD1ShotokuwariZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtD1ShotokuwariZeiTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiTotal.TabIndex = 3179
        Me.txtD1ShotokuwariZeiTotal.TabStop = False
        Me.txtD1ShotokuwariZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariZeiTotal.Value = Nothing
        '
        'lblTotalChihohojin8
        '
        appearance429.TextHAlignAsString = "Center"
        appearance429.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin8.Appearance = appearance429
        Me.lblTotalChihohojin8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin8.Location = New System.Drawing.Point(272, 1663)
        Me.lblTotalChihohojin8.Name = "lblTotalChihohojin8"
        Me.lblTotalChihohojin8.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin8.TabIndex = 3178
        Me.lblTotalChihohojin8.Text = "）"
        '
        'lblTotalChihohojin7
        '
        appearance430.TextHAlignAsString = "Center"
        appearance430.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin7.Appearance = appearance430
        Me.lblTotalChihohojin7.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin7.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin7.Location = New System.Drawing.Point(144, 1663)
        Me.lblTotalChihohojin7.Name = "lblTotalChihohojin7"
        Me.lblTotalChihohojin7.Size = New System.Drawing.Size(12, 18)
        Me.lblTotalChihohojin7.TabIndex = 3177
        Me.lblTotalChihohojin7.Text = "（"
        '
        'JalnorexLine74
        '
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Beeline
        Me.JalnorexLine74.LineWidth = 2
        Me.JalnorexLine74.Location = New System.Drawing.Point(0, 1817)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine74.TabIndex = 3103
        Me.JalnorexLine74.TabStop = False
        '
        'lblJigyoZeiTotal7
        '
        Me.lblJigyoZeiTotal7.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal7.IsEllipse = True
        Me.lblJigyoZeiTotal7.Location = New System.Drawing.Point(196, 1055)
        Me.lblJigyoZeiTotal7.Name = "lblJigyoZeiTotal7"
        Me.lblJigyoZeiTotal7.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal7.TabIndex = 3176
        Me.lblJigyoZeiTotal7.TabStop = False
        Me.lblJigyoZeiTotal7.Text = "39"
        Me.lblJigyoZeiTotal7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuHojinZeiwariGaku
        '
        Me.txtNofuHojinZeiwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuHojinZeiwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNofuHojinZeiwariGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuHojinZeiwariGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuHojinZeiwariGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuHojinZeiwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinZeiwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuHojinZeiwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuHojinZeiwariGaku.Location = New System.Drawing.Point(711, 887)
        Me.txtNofuHojinZeiwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuHojinZeiwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuHojinZeiwariGaku.Name = "txtNofuHojinZeiwariGaku"
        Me.txtNofuHojinZeiwariGaku.ReadOnly = True
        Me.txtNofuHojinZeiwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtNofuHojinZeiwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuHojinZeiwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuHojinZeiwariGaku.TabIndex = 3174
        Me.txtNofuHojinZeiwariGaku.TabStop = False
        Me.txtNofuHojinZeiwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuHojinZeiwariGaku.Value = Nothing
        '
        'txtKasoKeiriHojinZeiwariKojoGaku
        '
        Me.txtKasoKeiriHojinZeiwariKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtKasoKeiriHojinZeiwariKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinZeiwariKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Location = New System.Drawing.Point(711, 758)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Name = "txtKasoKeiriHojinZeiwariKojoGaku"
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriHojinZeiwariKojoGaku.TabIndex = 23
        Me.txtKasoKeiriHojinZeiwariKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasoKeiriHojinZeiwariKojoGaku.Value = Nothing
        '
        'txtForeignHojinKojoGaku
        '
        Me.txtForeignHojinKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtForeignHojinKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignHojinKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtForeignHojinKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignHojinKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHojinKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtForeignHojinKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignHojinKojoGaku.Location = New System.Drawing.Point(711, 726)
        Me.txtForeignHojinKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignHojinKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignHojinKojoGaku.Name = "txtForeignHojinKojoGaku"
        Me.txtForeignHojinKojoGaku.ReadOnly = True
        Me.txtForeignHojinKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtForeignHojinKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtForeignHojinKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignHojinKojoGaku.TabIndex = 22
        Me.txtForeignHojinKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignHojinKojoGaku.Value = Nothing
        '
        'txtSozeiHojinZeiwariKojoGaku
        '
        Me.txtSozeiHojinZeiwariKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiHojinZeiwariKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiHojinZeiwariKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSozeiHojinZeiwariKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiHojinZeiwariKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiHojinZeiwariKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinZeiwariKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiHojinZeiwariKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiHojinZeiwariKojoGaku.Location = New System.Drawing.Point(711, 855)
        Me.txtSozeiHojinZeiwariKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiHojinZeiwariKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiHojinZeiwariKojoGaku.Name = "txtSozeiHojinZeiwariKojoGaku"
        Me.txtSozeiHojinZeiwariKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ControlAdd, GrapeCity.Win.Input.KeyActions.ControlSubtract, GrapeCity.Win.Input.KeyActions.ControlMultiply, GrapeCity.Win.Input.KeyActions.ControlDivide, GrapeCity.Win.Input.KeyActions.Enter, GrapeCity.Win.Input.KeyActions.ShiftEnter})
        Me.txtSozeiHojinZeiwariKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSozeiHojinZeiwariKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiHojinZeiwariKojoGaku.TabIndex = 26
        Me.txtSozeiHojinZeiwariKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeiHojinZeiwariKojoGaku.Value = Nothing
        '
        'lblD1Shotokuwari2
        '
        Me.lblD1Shotokuwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1Shotokuwari2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1Shotokuwari2.IsEllipse = True
        Me.lblD1Shotokuwari2.Location = New System.Drawing.Point(72, 538)
        Me.lblD1Shotokuwari2.Name = "lblD1Shotokuwari2"
        Me.lblD1Shotokuwari2.Size = New System.Drawing.Size(17, 17)
        Me.lblD1Shotokuwari2.TabIndex = 3170
        Me.lblD1Shotokuwari2.TabStop = False
        Me.lblD1Shotokuwari2.Text = "29"
        Me.lblD1Shotokuwari2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari4
        '
        Me.lblD1Shotokuwari4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1Shotokuwari4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1Shotokuwari4.IsEllipse = True
        Me.lblD1Shotokuwari4.Location = New System.Drawing.Point(133, 538)
        Me.lblD1Shotokuwari4.Name = "lblD1Shotokuwari4"
        Me.lblD1Shotokuwari4.Size = New System.Drawing.Size(17, 17)
        Me.lblD1Shotokuwari4.TabIndex = 3169
        Me.lblD1Shotokuwari4.TabStop = False
        Me.lblD1Shotokuwari4.Text = "31"
        Me.lblD1Shotokuwari4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari3
        '
        Me.lblD1Shotokuwari3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblD1Shotokuwari3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1Shotokuwari3.IsEllipse = True
        Me.lblD1Shotokuwari3.Location = New System.Drawing.Point(102, 538)
        Me.lblD1Shotokuwari3.Name = "lblD1Shotokuwari3"
        Me.lblD1Shotokuwari3.Size = New System.Drawing.Size(17, 17)
        Me.lblD1Shotokuwari3.TabIndex = 3168
        Me.lblD1Shotokuwari3.TabStop = False
        Me.lblD1Shotokuwari3.Text = "30"
        Me.lblD1Shotokuwari3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1Shotokuwari800Over1
        '
        appearance431.TextVAlignAsString = "Middle"
        Me.lblD1Shotokuwari800Over1.Appearance = appearance431
        Me.lblD1Shotokuwari800Over1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1Shotokuwari800Over1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1Shotokuwari800Over1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblD1Shotokuwari800Over1.JustifyFull = True
        Me.lblD1Shotokuwari800Over1.Location = New System.Drawing.Point(55, 501)
        Me.lblD1Shotokuwari800Over1.Name = "lblD1Shotokuwari800Over1"
        Me.lblD1Shotokuwari800Over1.Size = New System.Drawing.Size(98, 12)
        Me.lblD1Shotokuwari800Over1.TabIndex = 3081
        Me.lblD1Shotokuwari800Over1.Text = "年800万円を"
        '
        'lbllaw72_2_1_1b
        '
        appearance432.TextHAlignAsString = "Center"
        appearance432.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_1b.Appearance = appearance432
        Me.lbllaw72_2_1_1b.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_1b.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_1b.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lbllaw72_2_1_1b.Location = New System.Drawing.Point(20, 424)
        Me.lbllaw72_2_1_1b.Name = "lbllaw72_2_1_1b"
        Me.lbllaw72_2_1_1b.Size = New System.Drawing.Size(10, 270)
        Me.lbllaw72_2_1_1b.TabIndex = 3165
        Me.lbllaw72_2_1_1b.Text = "第一号に掲げる事業"
        '
        'lbllaw72_2_1_3b
        '
        appearance433.TextHAlignAsString = "Center"
        appearance433.TextVAlignAsString = "Middle"
        Me.lbllaw72_2_1_3b.Appearance = appearance433
        Me.lbllaw72_2_1_3b.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllaw72_2_1_3b.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllaw72_2_1_3b.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lbllaw72_2_1_3b.Location = New System.Drawing.Point(20, 789)
        Me.lbllaw72_2_1_3b.Name = "lbllaw72_2_1_3b"
        Me.lbllaw72_2_1_3b.Size = New System.Drawing.Size(10, 224)
        Me.lbllaw72_2_1_3b.TabIndex = 3164
        Me.lbllaw72_2_1_3b.Text = "第三号に掲げる事業"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Beeline
        Me.JalnorexLine89.Location = New System.Drawing.Point(1, 1135)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine89.TabIndex = 3106
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Beeline
        Me.JalnorexLine84.Location = New System.Drawing.Point(1, 1623)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine84.TabIndex = 3105
        Me.JalnorexLine84.TabStop = False
        '
        'lblD1FukakachiSogaku
        '
        appearance434.TextVAlignAsString = "Middle"
        Me.lblD1FukakachiSogaku.Appearance = appearance434
    End Sub

End Class
