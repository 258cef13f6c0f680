Partial Public Class frmHtsC06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.TabIndex = 1765
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(1, 721)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine59.TabIndex = 1764
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine58.Location = New System.Drawing.Point(20, 689)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine58.TabIndex = 1763
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(1, 657)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine57.TabIndex = 1762
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(20, 625)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine56.TabIndex = 1761
        Me.JalnorexLine56.TabStop = False
        '
        'lblKingaku44
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKingaku44.Appearance = Appearance13
        Me.lblKingaku44.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku44.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku44.JustifyFull = True
        Me.lblKingaku44.Location = New System.Drawing.Point(24, 757)
        Me.lblKingaku44.Name = "lblKingaku44"
        Me.lblKingaku44.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku44.TabIndex = 1760
        Me.lblKingaku44.Text = "収入金額"
        '
        'lblKingaku43
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKingaku43.Appearance = Appearance14
        Me.lblKingaku43.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku43.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku43.JustifyFull = True
        Me.lblKingaku43.Location = New System.Drawing.Point(24, 725)
        Me.lblKingaku43.Name = "lblKingaku43"
        Me.lblKingaku43.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku43.TabIndex = 1759
        Me.lblKingaku43.Text = "収入金額総額"
        '
        'lblKingaku40
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKingaku40.Appearance = Appearance15
        Me.lblKingaku40.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku40.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku40.JustifyFull = True
        Me.lblKingaku40.Location = New System.Drawing.Point(24, 629)
        Me.lblKingaku40.Name = "lblKingaku40"
        Me.lblKingaku40.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku40.TabIndex = 1756
        Me.lblKingaku40.Text = "付加価値額"
        '
        'lblKingaku39
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKingaku39.Appearance = Appearance16
        Me.lblKingaku39.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku39.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku39.JustifyFull = True
        Me.lblKingaku39.Location = New System.Drawing.Point(24, 597)
        Me.lblKingaku39.Name = "lblKingaku39"
        Me.lblKingaku39.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku39.TabIndex = 1755
        Me.lblKingaku39.Text = "付加価値額総額"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(1, 593)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine55.TabIndex = 1753
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(20, 561)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine54.TabIndex = 1752
        Me.JalnorexLine54.TabStop = False
        '
        'lblKingaku38
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKingaku38.Appearance = Appearance17
        Me.lblKingaku38.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku38.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku38.Location = New System.Drawing.Point(24, 565)
        Me.lblKingaku38.Name = "lblKingaku38"
        Me.lblKingaku38.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku38.TabIndex = 1751
        Me.lblKingaku38.Text = "軽減税率不適用法人の金額"
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine53.Location = New System.Drawing.Point(20, 529)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine53.TabIndex = 1750
        Me.JalnorexLine53.TabStop = False
        '
        'lblKingaku37
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKingaku37.Appearance = Appearance18
        Me.lblKingaku37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37.Location = New System.Drawing.Point(24, 533)
        Me.lblKingaku37.Name = "lblKingaku37"
        Me.lblKingaku37.Size = New System.Drawing.Size(132, 26)
        Me.lblKingaku37.TabIndex = 1749
        Me.lblKingaku37.Text = "計　　＋　　＋"
        '
        'lblKingaku36
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKingaku36.Appearance = Appearance19
        Me.lblKingaku36.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku36.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku36.Location = New System.Drawing.Point(24, 501)
        Me.lblKingaku36.Name = "lblKingaku36"
        Me.lblKingaku36.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku36.TabIndex = 1748
        Me.lblKingaku36.Text = "年800万円を超える" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金額"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(20, 497)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine52.TabIndex = 1747
        Me.JalnorexLine52.TabStop = False
        '
        'lblKingaku35
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKingaku35.Appearance = Appearance20
        Me.lblKingaku35.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku35.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku35.Location = New System.Drawing.Point(24, 469)
        Me.lblKingaku35.Name = "lblKingaku35"
        Me.lblKingaku35.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku35.TabIndex = 1746
        Me.lblKingaku35.Text = "年400万円を超え年800万円以下の金額"
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(20, 465)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine51.TabIndex = 1745
        Me.JalnorexLine51.TabStop = False
        '
        'lblNo34
        '
        Me.lblNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo34.IsEllipse = True
        Me.lblNo34.Location = New System.Drawing.Point(160, 439)
        Me.lblNo34.Name = "lblNo34"
        Me.lblNo34.Size = New System.Drawing.Size(20, 20)
        Me.lblNo34.TabIndex = 1744
        Me.lblNo34.TabStop = False
        Me.lblNo34.Text = "29"
        Me.lblNo34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku34
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKingaku34.Appearance = Appearance21
        Me.lblKingaku34.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku34.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku34.JustifyFull = True
        Me.lblKingaku34.Location = New System.Drawing.Point(24, 437)
        Me.lblKingaku34.Name = "lblKingaku34"
        Me.lblKingaku34.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku34.TabIndex = 1743
        Me.lblKingaku34.Text = "年400万円以下の金額"
        '
        'txtKingaku01b
        '
        Me.txtKingaku01b.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01b.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku01b.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKingaku01b.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku01b.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01b.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku01b.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku01b.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01b.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku01b.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku01b.Location = New System.Drawing.Point(712, 407)
        Me.txtKingaku01b.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku01b.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku01b.Name = "txtKingaku01b"
        Me.txtKingaku01b.ReadOnly = True
        Me.txtKingaku01b.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku01b.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku01b.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01b.TabIndex = 23
        Me.txtKingaku01b.TabStop = False
        Me.txtKingaku01b.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku01b.Value = Nothing
        '
        'txtKingaku01a
        '
        Me.txtKingaku01a.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01a.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku01a.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKingaku01a.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku01a.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku01a.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku01a.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku01a.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01a.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku01a.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKingaku01a.Location = New System.Drawing.Point(712, 383)
        Me.txtKingaku01a.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku01a.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku01a.Name = "txtKingaku01a"
        Me.txtKingaku01a.ReadOnly = True
        Me.txtKingaku01a.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku01a.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku01a.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku01a.TabIndex = 22
        Me.txtKingaku01a.TabStop = False
        Me.txtKingaku01a.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku01a.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(680, 376)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 896)
        Me.JalnorexLine50.TabIndex = 1739
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(708, 376)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 1193)
        Me.JalnorexLine49.TabIndex = 1738
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(20, 433)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(805, 1)
        Me.JalnorexLine47.TabIndex = 1736
        Me.JalnorexLine47.TabStop = False
        '
        'txtKazeiKin33
        '
        Me.txtKazeiKin33.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin33.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiKin33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin33.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin33.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin33.Location = New System.Drawing.Point(188, 407)
        Me.txtKazeiKin33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin33.Name = "txtKazeiKin33"
        Me.txtKazeiKin33.ReadOnly = True
        Me.txtKazeiKin33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiKin33.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin33.TabIndex = 61
        Me.txtKazeiKin33.TabStop = False
        Me.txtKazeiKin33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiKin33.Value = Nothing
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(20, 401)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine46.TabIndex = 1734
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(156, 401)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 384)
        Me.JalnorexLine45.TabIndex = 1733
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(184, 375)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine44.TabIndex = 1732
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(300, 375)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 410)
        Me.JalnorexLine43.TabIndex = 1731
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.Location = New System.Drawing.Point(388, 375)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 1291)
        Me.JalnorexLine42.TabIndex = 1730
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 401)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine41.TabIndex = 1729
        Me.JalnorexLine41.TabStop = False
        '
        'lblKingaku01
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKingaku01.Appearance = Appearance22
        Me.lblKingaku01.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku01.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku01.Location = New System.Drawing.Point(512, 381)
        Me.lblKingaku01.Name = "lblKingaku01"
        Me.lblKingaku01.Size = New System.Drawing.Size(168, 50)
        Me.lblKingaku01.TabIndex = 1728
        Me.lblKingaku01.Text = "(使途秘匿金税額等)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法人税法の規定によって" & _
                      Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算した法人税額"
        '
        'lblShotokuZei
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblShotokuZei.Appearance = Appearance23
        Me.lblShotokuZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei.Location = New System.Drawing.Point(3, 405)
        Me.lblShotokuZei.Name = "lblShotokuZei"
        Me.lblShotokuZei.Size = New System.Drawing.Size(16, 186)
        Me.lblShotokuZei.TabIndex = 1724
        Me.lblShotokuZei.Text = "所得割"
        '
        'lblKingaku33
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKingaku33.Appearance = Appearance24
        Me.lblKingaku33.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku33.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku33.JustifyFull = True
        Me.lblKingaku33.Location = New System.Drawing.Point(24, 405)
        Me.lblKingaku33.Name = "lblKingaku33"
        Me.lblKingaku33.Size = New System.Drawing.Size(128, 26)
        Me.lblKingaku33.TabIndex = 1723
        Me.lblKingaku33.Text = "所得金額総額"
        '
        'Percent34Label
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.Percent34Label.Appearance = Appearance25
        Me.Percent34Label.BackColorInternal = System.Drawing.Color.Transparent
        Me.Percent34Label.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.Percent34Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Percent34Label.Location = New System.Drawing.Point(360, 441)
        Me.Percent34Label.Name = "lblPct34"
        Me.Percent34Label.Size = New System.Drawing.Size(28, 18)
        Me.Percent34Label.TabIndex = 1722
        Me.Percent34Label.Text = "/100"
        '
        'lblZeigaku
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance26
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.Location = New System.Drawing.Point(388, 381)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(116, 20)
        Me.lblZeigaku.TabIndex = 1720
        Me.lblZeigaku.Text = "　税額　"
        '
        'lblZeiritsu
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance27
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(304, 381)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(84, 20)
        Me.lblZeiritsu.TabIndex = 1719
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'lblKazeiHyojun
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance28
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(184, 381)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(116, 20)
        Me.lblKazeiHyojun.TabIndex = 1718
        Me.lblKazeiHyojun.Text = "　課税標準　"
        '
        'lblTekiyo
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance29
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(4, 381)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(176, 20)
        Me.lblTekiyo.TabIndex = 1717
        Me.lblTekiyo.Text = "　　摘要　　"
        '
        'TaxAmount34Editor
        '
        Me.TaxAmount34Editor.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount34Editor.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.TaxAmount34Editor.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.TaxAmount34Editor.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TaxAmount34Editor.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TaxAmount34Editor.DisabledForeColor = System.Drawing.Color.Black
        Me.TaxAmount34Editor.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount34Editor.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount34Editor.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TaxAmount34Editor.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.TaxAmount34Editor.Location = New System.Drawing.Point(392, 439)
        Me.TaxAmount34Editor.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.TaxAmount34Editor.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.TaxAmount34Editor.Name = "txtZeigaku34"
        Me.TaxAmount34Editor.ReadOnly = True
        Me.TaxAmount34Editor.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.TaxAmount34Editor.Size = New System.Drawing.Size(108, 20)
        Me.TaxAmount34Editor.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.TaxAmount34Editor.TabIndex = 64
        Me.TaxAmount34Editor.TabStop = False
        Me.TaxAmount34Editor.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.TaxAmount34Editor.Value = Nothing
        '
        'txtKazeiKin34
        '
        Me.txtKazeiKin34.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiKin34.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKazeiKin34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiKin34.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiKin34.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiKin34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiKin34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiKin34.Location = New System.Drawing.Point(188, 439)
        Me.txtKazeiKin34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiKin34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiKin34.Name = "txtKazeiKin34"
        Me.txtKazeiKin34.ReadOnly = True
        Me.txtKazeiKin34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiKin34.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiKin34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiKin34.TabIndex = 62
        Me.txtKazeiKin34.TabStop = False
        Me.txtKazeiKin34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiKin34.Value = Nothing
        '
        'txtZeiritsu34
        '
        Me.txtZeiritsu34.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
    End Sub

End Class
