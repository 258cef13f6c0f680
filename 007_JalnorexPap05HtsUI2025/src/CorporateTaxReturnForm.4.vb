Partial Public Class frmHtsB01
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()

        '
        'txtHojinZeiTotal
        '
        Me.txtHojinZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeiTotal.Location = New System.Drawing.Point(240, 333)
        Me.txtHojinZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiTotal.Name = "txtHojinZeiTotal"
        Me.txtHojinZeiTotal.ReadOnly = True
        Me.txtHojinZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtHojinZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotal.TabIndex = 10
        Me.txtHojinZeiTotal.TabStop = False
        Me.txtHojinZeiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiTotal.Value = Nothing
        '
        'txtKazeiRyuhoZei
        '
        Me.txtKazeiRyuhoZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtKazeiRyuhoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZei.Location = New System.Drawing.Point(240, 269)
        Me.txtKazeiRyuhoZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoZei.Name = "txtKazeiRyuhoZei"
        Me.txtKazeiRyuhoZei.ReadOnly = True
        Me.txtKazeiRyuhoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZei.Size = New System.Drawing.Size(126, 22)
        Me.txtKazeiRyuhoZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei.TabIndex = 8
        Me.txtKazeiRyuhoZei.TabStop = False
        Me.txtKazeiRyuhoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiRyuhoZei.Value = Nothing
        '
        'txtKazeiRyuhoGaku
        '
        Me.txtKazeiRyuhoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtKazeiRyuhoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoGaku.Location = New System.Drawing.Point(240, 227)
        Me.txtKazeiRyuhoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoGaku.Name = "txtKazeiRyuhoGaku"
        Me.txtKazeiRyuhoGaku.ReadOnly = True
        Me.txtKazeiRyuhoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtKazeiRyuhoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoGaku.TabIndex = 7
        Me.txtKazeiRyuhoGaku.TabStop = False
        Me.txtKazeiRyuhoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiRyuhoGaku.Value = Nothing
        '
        'txtKazeiTochiRiekiZei
        '
        Me.txtKazeiTochiRiekiZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiTochiRiekiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiTochiRiekiZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtKazeiTochiRiekiZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiTochiRiekiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiTochiRiekiZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiTochiRiekiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiTochiRiekiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiTochiRiekiZei.Location = New System.Drawing.Point(240, 192)
        Me.txtKazeiTochiRiekiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiTochiRiekiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiTochiRiekiZei.Name = "txtKazeiTochiRiekiZei"
        Me.txtKazeiTochiRiekiZei.ReadOnly = True
        Me.txtKazeiTochiRiekiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiTochiRiekiZei.Size = New System.Drawing.Size(126, 22)
        Me.txtKazeiTochiRiekiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiTochiRiekiZei.TabIndex = 6
        Me.txtKazeiTochiRiekiZei.TabStop = False
        Me.txtKazeiTochiRiekiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiTochiRiekiZei.Value = Nothing
        '
        'txtHojinZei
        '
        Me.txtHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZei.Location = New System.Drawing.Point(240, 52)
        Me.txtHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZei.Name = "txtHojinZei"
        Me.txtHojinZei.ReadOnly = True
        Me.txtHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZei.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZei.TabIndex = 1
        Me.txtHojinZei.TabStop = False
        Me.txtHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZei.Value = Nothing
        '
        'txtShotokuGaku
        '
        Me.txtShotokuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuGaku.Location = New System.Drawing.Point(240, 17)
        Me.txtShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuGaku.Name = "txtShotokuGaku"
        Me.txtShotokuGaku.ReadOnly = True
        Me.txtShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuGaku.TabIndex = 0
        Me.txtShotokuGaku.TabStop = False
        Me.txtShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuGaku.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(28, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine20.TabIndex = 594
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine102.Location = New System.Drawing.Point(413, 150)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine102.TabIndex = 619
        Me.JalnorexLine102.TabStop = False
        '
        'JalnorexLine100
        '
        Me.JalnorexLine100.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine100.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine100.Location = New System.Drawing.Point(412, 80)
        Me.JalnorexLine100.Name = "JalnorexLine100"
        Me.JalnorexLine100.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine100.TabIndex = 617
        Me.JalnorexLine100.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine104.Location = New System.Drawing.Point(412, 45)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine104.TabIndex = 621
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine73
        '
        Me.JalnorexLine73.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(28, 524)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine73.TabIndex = 573
        Me.JalnorexLine73.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(28, 457)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine72.TabIndex = 572
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(28, 358)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine70.TabIndex = 569
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(28, 305)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine69.TabIndex = 568
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine67.Location = New System.Drawing.Point(60, 255)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(312, 1)
        Me.JalnorexLine67.TabIndex = 566
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(28, 220)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine66.TabIndex = 565
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(60, 185)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(312, 1)
        Me.JalnorexLine22.TabIndex = 555
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(28, 150)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine62.TabIndex = 553
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(28, 115)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine64.TabIndex = 551
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine65
        '
        Me.JalnorexLine65.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine65.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine65.Location = New System.Drawing.Point(28, 80)
        Me.JalnorexLine65.Name = "JalnorexLine65"
        Me.JalnorexLine65.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine65.TabIndex = 550
        Me.JalnorexLine65.TabStop = False
        '
        'JalnorexLine75
        '
        Me.JalnorexLine75.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine75.Location = New System.Drawing.Point(28, 45)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(344, 1)
        Me.JalnorexLine75.TabIndex = 549
        Me.JalnorexLine75.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine101.Location = New System.Drawing.Point(412, 115)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(330, 1)
        Me.JalnorexLine101.TabIndex = 618
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine133.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine133.Location = New System.Drawing.Point(215, 1)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine133.TabIndex = 595
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine134.Location = New System.Drawing.Point(233, 1)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 567)
        Me.JalnorexLine134.TabIndex = 596
        Me.JalnorexLine134.TabStop = False
        '
        'lblTani2
        '
        Me.lblTani2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani2.Location = New System.Drawing.Point(353, 2)
        Me.lblTani2.Name = "lblTani2"
        Me.lblTani2.Size = New System.Drawing.Size(15, 14)
        Me.lblTani2.TabIndex = 590
        Me.lblTani2.Text = "円"
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine135.Location = New System.Drawing.Point(60, 150)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 155)
        Me.JalnorexLine135.TabIndex = 554
        Me.JalnorexLine135.TabStop = False
        '
        'lblTochiRiekiGaku_2
        '
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblTochiRiekiGaku_2.Appearance = appearance5
        Me.lblTochiRiekiGaku_2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiRiekiGaku_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiRiekiGaku_2.Location = New System.Drawing.Point(46, 167)
        Me.lblTochiRiekiGaku_2.Name = "lblTochiRiekiGaku_2"
        Me.lblTochiRiekiGaku_2.Size = New System.Drawing.Size(11, 36)
        Me.lblTochiRiekiGaku_2.TabIndex = 585
        Me.lblTochiRiekiGaku_2.Text = "利益金"
        '
        'lblTochiRiekiGaku_1
        '
        Me.lblTochiRiekiGaku_1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTochiRiekiGaku_1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiRiekiGaku_1.Location = New System.Drawing.Point(31, 161)
        Me.lblTochiRiekiGaku_1.Name = "lblTochiRiekiGaku_1"
        Me.lblTochiRiekiGaku_1.Size = New System.Drawing.Size(13, 49)
        Me.lblTochiRiekiGaku_1.TabIndex = 584
        Me.lblTochiRiekiGaku_1.Text = "土地譲渡"
        '
        'txtHojinZeiTotalSoto
        '
        Me.txtHojinZeiTotalSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiTotalSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtHojinZeiTotalSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeiTotalSoto.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotalSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiTotalSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinZeiTotalSoto.Location = New System.Drawing.Point(240, 311)
        Me.txtHojinZeiTotalSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiTotalSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiTotalSoto.Name = "txtHojinZeiTotalSoto"
        Me.txtHojinZeiTotalSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinZeiTotalSoto.Size = New System.Drawing.Size(126, 21)
        Me.txtHojinZeiTotalSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiTotalSoto.TabIndex = 9
        Me.txtHojinZeiTotalSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiTotalSoto.Value = Nothing
        '
        'txtKazeiTochiRiekiGaku
        '
        Me.txtKazeiTochiRiekiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiTochiRiekiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtKazeiTochiRiekiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiTochiRiekiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiTochiRiekiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiTochiRiekiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKazeiTochiRiekiGaku.Location = New System.Drawing.Point(240, 157)
        Me.txtKazeiTochiRiekiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiTochiRiekiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiTochiRiekiGaku.Name = "txtKazeiTochiRiekiGaku"
        Me.txtKazeiTochiRiekiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiTochiRiekiGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtKazeiTochiRiekiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiTochiRiekiGaku.TabIndex = 5
        Me.txtKazeiTochiRiekiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiTochiRiekiGaku.Value = Nothing
        '
        'txtKessonTokiKojoGaku
        '
        Me.txtKessonTokiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonTokiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonTokiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtKessonTokiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonTokiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonTokiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessonTokiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonTokiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonTokiKojoGaku.Location = New System.Drawing.Point(612, 452)
        Me.txtKessonTokiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonTokiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonTokiKojoGaku.Name = "txtKessonTokiKojoGaku"
        Me.txtKessonTokiKojoGaku.ReadOnly = True
        Me.txtKessonTokiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessonTokiKojoGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtKessonTokiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessonTokiKojoGaku.TabIndex = 33
        Me.txtKessonTokiKojoGaku.TabStop = False
        Me.txtKessonTokiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonTokiKojoGaku.Value = Nothing
        '
        'txtShuseiNofuZeiTenkiSoto
        '
        Me.txtShuseiNofuZeiTenkiSoto.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiTenkiSoto.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiNofuZeiTenkiSoto.ClearAction = GrapeCity.Win.Input.ClearAction.ClearToNothing
        Me.txtShuseiNofuZeiTenkiSoto.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuseiNofuZeiTenkiSoto.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuseiNofuZeiTenkiSoto.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiTenkiSoto.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiNofuZeiTenkiSoto.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuseiNofuZeiTenkiSoto.Location = New System.Drawing.Point(621, 376)
        Me.txtShuseiNofuZeiTenkiSoto.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiNofuZeiTenkiSoto.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiNofuZeiTenkiSoto.Name = "txtShuseiNofuZeiTenkiSoto"
        Me.txtShuseiNofuZeiTenkiSoto.ReadOnly = True
        Me.txtShuseiNofuZeiTenkiSoto.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.BusinessArithmeticButton, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuseiNofuZeiTenkiSoto.Size = New System.Drawing.Size(117, 15)
        Me.txtShuseiNofuZeiTenkiSoto.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.RightFar, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Visible, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiNofuZeiTenkiSoto.TabIndex = 31
        Me.txtShuseiNofuZeiTenkiSoto.TabStop = False
        Me.txtShuseiNofuZeiTenkiSoto.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShuseiNofuZeiTenkiSoto.Value = Nothing

    End Sub

End Class
