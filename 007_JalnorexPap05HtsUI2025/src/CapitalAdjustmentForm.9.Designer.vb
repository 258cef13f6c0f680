Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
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

        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoC
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 62)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 1731
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoC
        Me.JalnorexLine5.Location = New System.Drawing.Point(28, 162)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine5.TabIndex = 1730
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoC
        Me.JalnorexLine3.Location = New System.Drawing.Point(28, 128)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine3.TabIndex = 1729
        Me.JalnorexLine3.TabStop = False
        '
        'lblNo4
        '
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.JustifyFull = True
        Me.lblNo4.Location = New System.Drawing.Point(247, 172)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(20, 16)
        Me.lblNo4.TabIndex = 1728
        Me.lblNo4.Text = "④"
        '
        'lblNo3
        '
        Me.lblNo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.JustifyFull = True
        Me.lblNo3.Location = New System.Drawing.Point(247, 138)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(20, 16)
        Me.lblNo3.TabIndex = 1727
        Me.lblNo3.Text = "③"
        '
        'lblShuekiHaibunrui2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShuekiHaibunrui2.Appearance = Appearance1
        Me.lblShuekiHaibunrui2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuekiHaibunrui2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuekiHaibunrui2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuekiHaibunrui2.Location = New System.Drawing.Point(152, 178)
        Me.lblShuekiHaibunrui2.Name = "lblShuekiHaibunrui2"
        Me.lblShuekiHaibunrui2.Size = New System.Drawing.Size(92, 18)
        Me.lblShuekiHaibunrui2.TabIndex = 1726
        Me.lblShuekiHaibunrui2.Text = "①＋②＋③"
        '
        'lblShuekiHaibunrui1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShuekiHaibunrui1.Appearance = Appearance2
        Me.lblShuekiHaibunrui1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuekiHaibunrui1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuekiHaibunrui1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuekiHaibunrui1.Location = New System.Drawing.Point(32, 164)
        Me.lblShuekiHaibunrui1.Name = "lblShuekiHaibunrui1"
        Me.lblShuekiHaibunrui1.Size = New System.Drawing.Size(212, 14)
        Me.lblShuekiHaibunrui1.TabIndex = 1725
        Me.lblShuekiHaibunrui1.Text = "収益配分類"
        '
        'lblJunShiharaiChintaiRyo2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJunShiharaiChintaiRyo2.Appearance = Appearance3
        Me.lblJunShiharaiChintaiRyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiChintaiRyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJunShiharaiChintaiRyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiChintaiRyo2.Location = New System.Drawing.Point(32, 144)
        Me.lblJunShiharaiChintaiRyo2.Name = "lblJunShiharaiChintaiRyo2"
        Me.lblJunShiharaiChintaiRyo2.Size = New System.Drawing.Size(212, 18)
        Me.lblJunShiharaiChintaiRyo2.TabIndex = 1724
        Me.lblJunShiharaiChintaiRyo2.Text = "別表5の2の2　 又は別表5の5③"
        '
        'lblJunShiharaiChintaiRyo1
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblJunShiharaiChintaiRyo1.Appearance = Appearance4
        Me.lblJunShiharaiChintaiRyo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiChintaiRyo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJunShiharaiChintaiRyo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiChintaiRyo1.Location = New System.Drawing.Point(32, 130)
        Me.lblJunShiharaiChintaiRyo1.Name = "lblJunShiharaiChintaiRyo1"
        Me.lblJunShiharaiChintaiRyo1.Size = New System.Drawing.Size(212, 14)
        Me.lblJunShiharaiChintaiRyo1.TabIndex = 1723
        Me.lblJunShiharaiChintaiRyo1.Text = "純支払賃借料"
        '
        'lblNo2
        '
        Me.lblNo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.JustifyFull = True
        Me.lblNo2.Location = New System.Drawing.Point(247, 104)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(20, 16)
        Me.lblNo2.TabIndex = 1722
        Me.lblNo2.Text = "②"
        '
        'lblJunShiharaiRishi2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblJunShiharaiRishi2.Appearance = Appearance5
        Me.lblJunShiharaiRishi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiRishi2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJunShiharaiRishi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiRishi2.Location = New System.Drawing.Point(32, 110)
        Me.lblJunShiharaiRishi2.Name = "lblJunShiharaiRishi2"
        Me.lblJunShiharaiRishi2.Size = New System.Drawing.Size(212, 18)
        Me.lblJunShiharaiRishi2.TabIndex = 1721
        Me.lblJunShiharaiRishi2.Text = "別表5の2の2　 又は別表5の4③"
        '
        'lblJunShiharaiRishi1
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJunShiharaiRishi1.Appearance = Appearance6
        Me.lblJunShiharaiRishi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJunShiharaiRishi1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJunShiharaiRishi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJunShiharaiRishi1.Location = New System.Drawing.Point(32, 96)
        Me.lblJunShiharaiRishi1.Name = "lblJunShiharaiRishi1"
        Me.lblJunShiharaiRishi1.Size = New System.Drawing.Size(196, 14)
        Me.lblJunShiharaiRishi1.TabIndex = 1720
        Me.lblJunShiharaiRishi1.Text = "純支払利子"
        '
        'lblHoshuKyuyoGaku2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoGaku2.Appearance = Appearance7
        Me.lblHoshuKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHoshuKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku2.Location = New System.Drawing.Point(32, 76)
        Me.lblHoshuKyuyoGaku2.Name = "lblHoshuKyuyoGaku2"
        Me.lblHoshuKyuyoGaku2.Size = New System.Drawing.Size(212, 18)
        Me.lblHoshuKyuyoGaku2.TabIndex = 1719
        Me.lblHoshuKyuyoGaku2.Text = "別表5の2の2 　又は別表5の3⑫"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoR
        Me.JalnorexLine2.Location = New System.Drawing.Point(244, 62)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 374)
        Me.JalnorexLine2.TabIndex = 1717
        Me.JalnorexLine2.TabStop = False
        '
        'txtJunShiharaiRishi
        '
        Me.txtJunShiharaiRishi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiRishi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJunShiharaiRishi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJunShiharaiRishi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJunShiharaiRishi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiRishi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJunShiharaiRishi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiRishi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiRishi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJunShiharaiRishi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiRishi.Location = New System.Drawing.Point(272, 102)
        Me.txtJunShiharaiRishi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJunShiharaiRishi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJunShiharaiRishi.Name = "txtJunShiharaiRishi"
        Me.txtJunShiharaiRishi.ReadOnly = True
        Me.txtJunShiharaiRishi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJunShiharaiRishi.Size = New System.Drawing.Size(136, 21)
        Me.txtJunShiharaiRishi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiRishi.TabIndex = 1
        Me.txtJunShiharaiRishi.TabStop = False
        Me.txtJunShiharaiRishi.Value = Nothing
        '
        'txtJunShiharaiChintaiRyo
        '
        Me.txtJunShiharaiChintaiRyo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiChintaiRyo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJunShiharaiChintaiRyo.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJunShiharaiChintaiRyo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJunShiharaiChintaiRyo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJunShiharaiChintaiRyo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJunShiharaiChintaiRyo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiChintaiRyo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiChintaiRyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJunShiharaiChintaiRyo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJunShiharaiChintaiRyo.Location = New System.Drawing.Point(272, 136)
        Me.txtJunShiharaiChintaiRyo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJunShiharaiChintaiRyo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJunShiharaiChintaiRyo.Name = "txtJunShiharaiChintaiRyo"
        Me.txtJunShiharaiChintaiRyo.ReadOnly = True
        Me.txtJunShiharaiChintaiRyo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJunShiharaiChintaiRyo.Size = New System.Drawing.Size(136, 21)
        Me.txtJunShiharaiChintaiRyo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJunShiharaiChintaiRyo.TabIndex = 2
        Me.txtJunShiharaiChintaiRyo.TabStop = False
        Me.txtJunShiharaiChintaiRyo.Value = Nothing
        '
        'txtShuekiHaibunrui
        '
        Me.txtShuekiHaibunrui.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuekiHaibunrui.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuekiHaibunrui.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShuekiHaibunrui.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShuekiHaibunrui.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShuekiHaibunrui.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShuekiHaibunrui.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuekiHaibunrui.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuekiHaibunrui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuekiHaibunrui.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShuekiHaibunrui.Location = New System.Drawing.Point(272, 170)
        Me.txtShuekiHaibunrui.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuekiHaibunrui.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuekiHaibunrui.Name = "txtShuekiHaibunrui"
        Me.txtShuekiHaibunrui.ReadOnly = True
        Me.txtShuekiHaibunrui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShuekiHaibunrui.Size = New System.Drawing.Size(136, 21)
        Me.txtShuekiHaibunrui.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShuekiHaibunrui.TabIndex = 3
        Me.txtShuekiHaibunrui.TabStop = False
        Me.txtShuekiHaibunrui.Value = Nothing
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoR
        Me.JalnorexLine4.Location = New System.Drawing.Point(268, 62)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 374)
        Me.JalnorexLine4.TabIndex = 1570
        Me.JalnorexLine4.TabStop = False
        '
        'lblHoshuKyuyoGaku1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblHoshuKyuyoGaku1.Appearance = Appearance8
        Me.lblHoshuKyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHoshuKyuyoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHoshuKyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHoshuKyuyoGaku1.Location = New System.Drawing.Point(32, 64)
        Me.lblHoshuKyuyoGaku1.Name = "lblHoshuKyuyoGaku1"
        Me.lblHoshuKyuyoGaku1.Size = New System.Drawing.Size(212, 14)
        Me.lblHoshuKyuyoGaku1.TabIndex = 1595
        Me.lblHoshuKyuyoGaku1.Text = "報酬給与額"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoC
        Me.JalnorexLine13.Location = New System.Drawing.Point(28, 94)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine13.TabIndex = 1592
        Me.JalnorexLine13.TabStop = False
        '
        'lblShuekiHaibungakuKeisan
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblShuekiHaibungakuKeisan.Appearance = Appearance9
        Me.lblShuekiHaibungakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShuekiHaibungakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuekiHaibungakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuekiHaibungakuKeisan.Location = New System.Drawing.Point(7, 64)
        Me.lblShuekiHaibungakuKeisan.Name = "lblShuekiHaibungakuKeisan"
        Me.lblShuekiHaibungakuKeisan.Size = New System.Drawing.Size(24, 132)
        Me.lblShuekiHaibungakuKeisan.TabIndex = 1586
        Me.lblShuekiHaibungakuKeisan.Text = "収益配分額の計算"
        '
        'txtHoshuKyuyoGaku
        '
        Me.txtHoshuKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHoshuKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHoshuKyuyoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHoshuKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHoshuKyuyoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHoshuKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHoshuKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHoshuKyuyoGaku.Location = New System.Drawing.Point(272, 68)
        Me.txtHoshuKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHoshuKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHoshuKyuyoGaku.Name = "txtHoshuKyuyoGaku"
        Me.txtHoshuKyuyoGaku.ReadOnly = True
        Me.txtHoshuKyuyoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHoshuKyuyoGaku.Size = New System.Drawing.Size(136, 21)
        Me.txtHoshuKyuyoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHoshuKyuyoGaku.TabIndex = 0
        Me.txtHoshuKyuyoGaku.TabStop = False
        Me.txtHoshuKyuyoGaku.Value = Nothing
        '
        'lblFukaKagakuKeisan
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblFukaKagakuKeisan.Appearance = Appearance10
        Me.lblFukaKagakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukaKagakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukaKagakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukaKagakuKeisan.JustifyFull = True
        Me.lblFukaKagakuKeisan.Location = New System.Drawing.Point(4, 40)
        Me.lblFukaKagakuKeisan.Name = "lblFukaKagakuKeisan"
        Me.lblFukaKagakuKeisan.Size = New System.Drawing.Size(408, 22)
        Me.lblFukaKagakuKeisan.TabIndex = 1491
        Me.lblFukaKagakuKeisan.Text = "付加価値額の計算"
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoR
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 36)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 505)
        Me.JalnorexLine92.TabIndex = 1426
        Me.JalnorexLine92.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoR
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 36)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 505)
        Me.JalnorexLine11.TabIndex = 1177
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineNoC
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 36)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(825, 2)
        Me.JalnorexLine1.TabIndex = 1176
        Me.JalnorexLine1.TabStop = False
        '
        'lblKoyoAnteiKojo3
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojo3.Appearance = Appearance11
        Me.lblKoyoAnteiKojo3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojo3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoAnteiKojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKoyoAnteiKojo3.Location = New System.Drawing.Point(40, 298)
        Me.lblKoyoAnteiKojo3.Name = "lblKoyoAnteiKojo3"
        Me.lblKoyoAnteiKojo3.Size = New System.Drawing.Size(204, 34)
        Me.lblKoyoAnteiKojo3.TabIndex = 1751
        Me.lblKoyoAnteiKojo3.Text = "④×"
        '
        'lblUchiUnder5000Oku2
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku2.Appearance = Appearance12
        Me.lblUchiUnder5000Oku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder5000Oku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder5000Oku2.Location = New System.Drawing.Point(400, 266)
        Me.lblUchiUnder5000Oku2.Name = "lblUchiUnder5000Oku2"
        Me.lblUchiUnder5000Oku2.Size = New System.Drawing.Size(28, 32)
        Me.lblUchiUnder5000Oku2.TabIndex = 1815
        Me.lblUchiUnder5000Oku2.Text = "〔"
        '
        'lblUchiUnder5000Oku5
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblUchiUnder5000Oku5.Appearance = Appearance13
        Me.lblUchiUnder5000Oku5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000Oku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder5000Oku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder5000Oku5.Location = New System.Drawing.Point(608, 266)
        Me.lblUchiUnder5000Oku5.Name = "lblUchiUnder5000Oku5"
        Me.lblUchiUnder5000Oku5.Size = New System.Drawing.Size(48, 32)
        Me.lblUchiUnder5000Oku5.TabIndex = 1929
        Me.lblUchiUnder5000Oku5.Text = "×"
        '
        'lblSubTitle1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = Appearance14
        Me.lblSubTitle1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblSubTitle1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.Location = New System.Drawing.Point(0, 0)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(260, 38)
        Me.lblSubTitle1.TabIndex = 1415
        Me.lblSubTitle1.Text = "１．付加価値額及び資本金等の額の計算"
        Me.lblSubTitle1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineD_U
        Me.JalnorexLine36.Location = New System.Drawing.Point(679, 95)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(97, 33)
        Me.JalnorexLine36.TabIndex = 1921
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineD_U
        Me.JalnorexLine34.Location = New System.Drawing.Point(268, 265)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(68, 33)
        Me.JalnorexLine34.TabIndex = 1923
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.JalnorexLineD_U
        Me.JalnorexLine37.Location = New System.Drawing.Point(3, 436)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(407, 104)
        Me.JalnorexLine37.TabIndex = 1922
        Me.JalnorexLine37.TabStop = False
        '
        'lblBack2
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblBack2.Appearance = Appearance15
        Me.lblBack2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblBack2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBack2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
