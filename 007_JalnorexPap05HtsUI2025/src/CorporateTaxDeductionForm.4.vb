Option Strict Off
Option Explicit On

Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtHojinZeiSpacialKojoGaku
        '
        Me.txtHojinZeiSpacialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtHojinZeiSpacialKojoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinZeiSpacialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiSpacialKojoGaku.TabIndex = 13
        Me.txtHojinZeiSpacialKojoGaku.TabStop = False
        Me.txtHojinZeiSpacialKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinZeiSpacialKojoGaku.Value = Nothing
        '
        'lblNo21
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblNo21.Appearance = Appearance31
        Me.lblNo21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo21.Location = New System.Drawing.Point(675, 574)
        Me.lblNo21.Name = "lblNo21"
        Me.lblNo21.Size = New System.Drawing.Size(20, 60)
        Me.lblNo21.TabIndex = 146
        Me.lblNo21.Text = "21"
        '
        'lblNo20
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNo20.Appearance = Appearance2
        Me.lblNo20.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo20.Location = New System.Drawing.Point(675, 516)
        Me.lblNo20.Name = "lblNo20"
        Me.lblNo20.Size = New System.Drawing.Size(20, 58)
        Me.lblNo20.TabIndex = 142
        Me.lblNo20.Text = "20"
        '
        'lblNo19
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance3
        Me.lblNo19.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo19.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(675, 455)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(20, 59)
        Me.lblNo19.TabIndex = 138
        Me.lblNo19.Text = "19"
        '
        'lblNo16
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNo16.Appearance = Appearance5
        Me.lblNo16.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo16.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo16.Location = New System.Drawing.Point(267, 695)
        Me.lblNo16.Name = "lblNo16"
        Me.lblNo16.Size = New System.Drawing.Size(20, 59)
        Me.lblNo16.TabIndex = 103
        Me.lblNo16.Text = "16"
        '
        'lblHojinZeiSpacialKojoGaku2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblHojinZeiSpacialKojoGaku2.Appearance = Appearance6
        Me.lblHojinZeiSpacialKojoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiSpacialKojoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiSpacialKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiSpacialKojoGaku2.Location = New System.Drawing.Point(420, 697)
        Me.lblHojinZeiSpacialKojoGaku2.Name = "lblHojinZeiSpacialKojoGaku2"
        Me.lblHojinZeiSpacialKojoGaku2.Size = New System.Drawing.Size(250, 18)
        Me.lblHojinZeiSpacialKojoGaku2.TabIndex = 149
        Me.lblHojinZeiSpacialKojoGaku2.Text = "(16)＋(21)"
        '
        'lblHojinZeiSpacialKojoGaku1
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblHojinZeiSpacialKojoGaku1.Appearance = Appearance7
        Me.lblHojinZeiSpacialKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiSpacialKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiSpacialKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiSpacialKojoGaku1.JustifyFull = True
        Me.lblHojinZeiSpacialKojoGaku1.Location = New System.Drawing.Point(420, 677)
        Me.lblHojinZeiSpacialKojoGaku1.Name = "lblHojinZeiSpacialKojoGaku1"
        Me.lblHojinZeiSpacialKojoGaku1.Size = New System.Drawing.Size(250, 18)
        Me.lblHojinZeiSpacialKojoGaku1.TabIndex = 148
        Me.lblHojinZeiSpacialKojoGaku1.Text = "法人税額の特別控除額"
        '
        'txtZenkiKojoKanoGaku
        '
        Me.txtZenkiKojoKanoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKojoKanoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiKojoKanoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtZenkiKojoKanoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiKojoKanoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiKojoKanoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenkiKojoKanoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiKojoKanoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKojoKanoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiKojoKanoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiKojoKanoGaku.Location = New System.Drawing.Point(704, 474)
        Me.txtZenkiKojoKanoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiKojoKanoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiKojoKanoGaku.Name = "txtZenkiKojoKanoGaku"
        Me.txtZenkiKojoKanoGaku.ReadOnly = True
        Me.txtZenkiKojoKanoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtZenkiKojoKanoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiKojoKanoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiKojoKanoGaku.TabIndex = 10
        Me.txtZenkiKojoKanoGaku.TabStop = False
        Me.txtZenkiKojoKanoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiKojoKanoGaku.Value = Nothing
        '
        'lblZenkiKojoKanoGaku2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblZenkiKojoKanoGaku2.Appearance = Appearance8
        Me.lblZenkiKojoKanoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKojoKanoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKojoKanoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKojoKanoGaku2.Location = New System.Drawing.Point(441, 486)
        Me.lblZenkiKojoKanoGaku2.Name = "lblZenkiKojoKanoGaku2"
        Me.lblZenkiKojoKanoGaku2.Size = New System.Drawing.Size(231, 18)
        Me.lblZenkiKojoKanoGaku2.TabIndex = 145
        Me.lblZenkiKojoKanoGaku2.Text = "((17)と(18)のうち少ない金額)"
        '
        'lblZenkiKojoKanoGaku1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblZenkiKojoKanoGaku1.Appearance = Appearance9
        Me.lblZenkiKojoKanoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKojoKanoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKojoKanoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKojoKanoGaku1.JustifyFull = True
        Me.lblZenkiKojoKanoGaku1.Location = New System.Drawing.Point(441, 466)
        Me.lblZenkiKojoKanoGaku1.Name = "lblZenkiKojoKanoGaku1"
        Me.lblZenkiKojoKanoGaku1.Size = New System.Drawing.Size(231, 18)
        Me.lblZenkiKojoKanoGaku1.TabIndex = 144
        Me.lblZenkiKojoKanoGaku1.Text = "同上のうち当期繰越税額控除可能額"
        '
        'lblZenkiLimitChokaGaku2
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblZenkiLimitChokaGaku2.Appearance = Appearance10
        Me.lblZenkiLimitChokaGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiLimitChokaGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiLimitChokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiLimitChokaGaku2.Location = New System.Drawing.Point(441, 428)
        Me.lblZenkiLimitChokaGaku2.Name = "lblZenkiLimitChokaGaku2"
        Me.lblZenkiLimitChokaGaku2.Size = New System.Drawing.Size(231, 18)
        Me.lblZenkiLimitChokaGaku2.TabIndex = 141
        Me.lblZenkiLimitChokaGaku2.Text = "(23の計)"
        '
        'lblZenkiLimitChokaGaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZenkiLimitChokaGaku1.Appearance = Appearance11
        Me.lblZenkiLimitChokaGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiLimitChokaGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiLimitChokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiLimitChokaGaku1.JustifyFull = True
        Me.lblZenkiLimitChokaGaku1.Location = New System.Drawing.Point(441, 408)
        Me.lblZenkiLimitChokaGaku1.Name = "lblZenkiLimitChokaGaku1"
        Me.lblZenkiLimitChokaGaku1.Size = New System.Drawing.Size(231, 18)
        Me.lblZenkiLimitChokaGaku1.TabIndex = 140
        Me.lblZenkiLimitChokaGaku1.Text = "繰越税額控除限度超過額"
        '
        'txtZenkiLimitChokaGaku
        '
        Me.txtZenkiLimitChokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiLimitChokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiLimitChokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtZenkiLimitChokaGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiLimitChokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiLimitChokaGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenkiLimitChokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiLimitChokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiLimitChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiLimitChokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiLimitChokaGaku.Location = New System.Drawing.Point(704, 416)
        Me.txtZenkiLimitChokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiLimitChokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiLimitChokaGaku.Name = "txtZenkiLimitChokaGaku"
        Me.txtZenkiLimitChokaGaku.ReadOnly = True
        Me.txtZenkiLimitChokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtZenkiLimitChokaGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtZenkiLimitChokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiLimitChokaGaku.TabIndex = 9
        Me.txtZenkiLimitChokaGaku.TabStop = False
        Me.txtZenkiLimitChokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiLimitChokaGaku.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal_Line
        Me.JalnorexLine37.Location = New System.Drawing.Point(440, 514)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(386, 1)
        Me.JalnorexLine37.TabIndex = 139
        Me.JalnorexLine37.TabStop = False
        '
        'lblZenkiKijunZanGaku2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblZenkiKijunZanGaku2.Appearance = Appearance12
        Me.lblZenkiKijunZanGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKijunZanGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKijunZanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!)
        Me.lblZenkiKijunZanGaku2.Location = New System.Drawing.Point(441, 362)
        Me.lblZenkiKijunZanGaku2.Name = "lblZenkiKijunZanGaku2"
        Me.lblZenkiKijunZanGaku2.Size = New System.Drawing.Size(231, 32)
        Me.lblZenkiKijunZanGaku2.TabIndex = 137
        Me.lblZenkiKijunZanGaku2.Text = "(13)－(14)－(別表六(二十三)「18」)"
        '
        'lblZenkiKijunZanGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblZenkiKijunZanGaku1.Appearance = Appearance13
        Me.lblZenkiKijunZanGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZenkiKijunZanGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZenkiKijunZanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKijunZanGaku1.JustifyFull = True
        Me.lblZenkiKijunZanGaku1.Location = New System.Drawing.Point(441, 342)
        Me.lblZenkiKijunZanGaku1.Name = "lblZenkiKijunZanGaku1"
        Me.lblZenkiKijunZanGaku1.Size = New System.Drawing.Size(231, 18)
        Me.lblZenkiKijunZanGaku1.TabIndex = 136
        Me.lblZenkiKijunZanGaku1.Text = "差引当期税額基準額残額"
        '
        'lblHojinZenKurikoshi
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHojinZenKurikoshi.Appearance = Appearance14
        Me.lblHojinZenKurikoshi.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZenKurikoshi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZenKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZenKurikoshi.Location = New System.Drawing.Point(419, 337)
        Me.lblHojinZenKurikoshi.Name = "lblHojinZenKurikoshi"
        Me.lblHojinZenKurikoshi.Size = New System.Drawing.Size(20, 297)
        Me.lblHojinZenKurikoshi.TabIndex = 73
        Me.lblHojinZenKurikoshi.Text = "前" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "繰" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "越" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "分"
        '
        'txtShutokuToukiSpecialKojoGaku
        '
        Me.txtShutokuToukiSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuToukiSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuToukiSpecialKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtShutokuToukiSpecialKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShutokuToukiSpecialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuToukiSpecialKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShutokuToukiSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuToukiSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuToukiSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuToukiSpecialKojoGaku.Location = New System.Drawing.Point(296, 714)
        Me.txtShutokuToukiSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuToukiSpecialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuToukiSpecialKojoGaku.Name = "txtShutokuToukiSpecialKojoGaku"
        Me.txtShutokuToukiSpecialKojoGaku.ReadOnly = True
        Me.txtShutokuToukiSpecialKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtShutokuToukiSpecialKojoGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtShutokuToukiSpecialKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiSpecialKojoGaku.TabIndex = 7
        Me.txtShutokuToukiSpecialKojoGaku.TabStop = False
        Me.txtShutokuToukiSpecialKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShutokuToukiSpecialKojoGaku.Value = Nothing
        '
        'lblShutokuToukiSpecialKojoGaku2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiSpecialKojoGaku2.Appearance = Appearance15
        Me.lblShutokuToukiSpecialKojoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiSpecialKojoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiSpecialKojoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiSpecialKojoGaku2.Location = New System.Drawing.Point(37, 730)
        Me.lblShutokuToukiSpecialKojoGaku2.Name = "lblShutokuToukiSpecialKojoGaku2"
        Me.lblShutokuToukiSpecialKojoGaku2.Size = New System.Drawing.Size(215, 20)
        Me.lblShutokuToukiSpecialKojoGaku2.TabIndex = 102
        Me.lblShutokuToukiSpecialKojoGaku2.Text = "(14)－(15)"
        '
        'lblShutokuToukiSpecialKojoGaku1
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiSpecialKojoGaku1.Appearance = Appearance16
        Me.lblShutokuToukiSpecialKojoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiSpecialKojoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiSpecialKojoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiSpecialKojoGaku1.JustifyFull = True
        Me.lblShutokuToukiSpecialKojoGaku1.Location = New System.Drawing.Point(37, 702)
        Me.lblShutokuToukiSpecialKojoGaku1.Name = "lblShutokuToukiSpecialKojoGaku1"
        Me.lblShutokuToukiSpecialKojoGaku1.Size = New System.Drawing.Size(215, 18)
        Me.lblShutokuToukiSpecialKojoGaku1.TabIndex = 101
        Me.lblShutokuToukiSpecialKojoGaku1.Text = "当期税額控除額"
        '
        'lblNo13
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblNo13.Appearance = Appearance17
        Me.lblNo13.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo13.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo13.Location = New System.Drawing.Point(267, 515)
        Me.lblNo13.Name = "lblNo13"
        Me.lblNo13.Size = New System.Drawing.Size(20, 59)
        Me.lblNo13.TabIndex = 99
        Me.lblNo13.Text = "13"
        '
        'txtShutokuToukiZeiKijunGaku
        '
        Me.txtShutokuToukiZeiKijunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuToukiZeiKijunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuToukiZeiKijunGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtShutokuToukiZeiKijunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShutokuToukiZeiKijunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuToukiZeiKijunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShutokuToukiZeiKijunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuToukiZeiKijunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiZeiKijunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuToukiZeiKijunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuToukiZeiKijunGaku.Location = New System.Drawing.Point(296, 534)
        Me.txtShutokuToukiZeiKijunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuToukiZeiKijunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuToukiZeiKijunGaku.Name = "txtShutokuToukiZeiKijunGaku"
        Me.txtShutokuToukiZeiKijunGaku.ReadOnly = True
        Me.txtShutokuToukiZeiKijunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtShutokuToukiZeiKijunGaku.Size = New System.Drawing.Size(112, 20)
        Me.txtShutokuToukiZeiKijunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuToukiZeiKijunGaku.TabIndex = 4
        Me.txtShutokuToukiZeiKijunGaku.TabStop = False
        Me.txtShutokuToukiZeiKijunGaku.Tag = ""
        Me.txtShutokuToukiZeiKijunGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShutokuToukiZeiKijunGaku.Value = Nothing
        '
        'lblShutokuToukiZeiKijunGaku2
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiZeiKijunGaku2.Appearance = Appearance18
        Me.lblShutokuToukiZeiKijunGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiZeiKijunGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiZeiKijunGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiZeiKijunGaku2.Location = New System.Drawing.Point(96, 546)
        Me.lblShutokuToukiZeiKijunGaku2.Name = "lblShutokuToukiZeiKijunGaku2"
        Me.lblShutokuToukiZeiKijunGaku2.Size = New System.Drawing.Size(52, 24)
        Me.lblShutokuToukiZeiKijunGaku2.TabIndex = 95
        Me.lblShutokuToukiZeiKijunGaku2.Text = "(12) ×"
        '
        'lblShutokuToukiZeiKijunGaku1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiZeiKijunGaku1.Appearance = Appearance19
        Me.lblShutokuToukiZeiKijunGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiZeiKijunGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiZeiKijunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiZeiKijunGaku1.JustifyFull = True
        Me.lblShutokuToukiZeiKijunGaku1.Location = New System.Drawing.Point(37, 521)
        Me.lblShutokuToukiZeiKijunGaku1.Name = "lblShutokuToukiZeiKijunGaku1"
        Me.lblShutokuToukiZeiKijunGaku1.Size = New System.Drawing.Size(215, 18)
        Me.lblShutokuToukiZeiKijunGaku1.TabIndex = 94
        Me.lblShutokuToukiZeiKijunGaku1.Text = "当期税額基準額"
        '
        'lblNo12
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNo12.Appearance = Appearance20
        Me.lblNo12.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo12.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo12.Location = New System.Drawing.Point(267, 456)
        Me.lblNo12.Name = "lblNo12"
        Me.lblNo12.Size = New System.Drawing.Size(20, 59)
        Me.lblNo12.TabIndex = 92
        Me.lblNo12.Text = "12"
        '
        'lblShutokuToukiShotokuHojinZei2
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiShotokuHojinZei2.Appearance = Appearance21
        Me.lblShutokuToukiShotokuHojinZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiShotokuHojinZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiShotokuHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiShotokuHojinZei2.Location = New System.Drawing.Point(42, 474)
        Me.lblShutokuToukiShotokuHojinZei2.Name = "lblShutokuToukiShotokuHojinZei2"
        Me.lblShutokuToukiShotokuHojinZei2.Size = New System.Drawing.Size(213, 40)
        Me.lblShutokuToukiShotokuHojinZei2.TabIndex = 91
        Me.lblShutokuToukiShotokuHojinZei2.Text = "(別表一「2」又は別表一の二「2」若しくは「13」)"
        '
        'lblShutokuToukiShotokuHojinZei1
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblShutokuToukiShotokuHojinZei1.Appearance = Appearance22
        Me.lblShutokuToukiShotokuHojinZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShutokuToukiShotokuHojinZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShutokuToukiShotokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShutokuToukiShotokuHojinZei1.JustifyFull = True
        Me.lblShutokuToukiShotokuHojinZei1.Location = New System.Drawing.Point(37, 457)
        Me.lblShutokuToukiShotokuHojinZei1.Name = "lblShutokuToukiShotokuHojinZei1"
        Me.lblShutokuToukiShotokuHojinZei1.Size = New System.Drawing.Size(215, 18)
        Me.lblShutokuToukiShotokuHojinZei1.TabIndex = 90
        Me.lblShutokuToukiShotokuHojinZei1.Text = "調整前法人税額"
        '
        'txtShutokuKojoLimit
        '
        Me.txtShutokuKojoLimit.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuKojoLimit.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuKojoLimit.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtShutokuKojoLimit.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShutokuKojoLimit.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShutokuKojoLimit.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShutokuKojoLimit.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuKojoLimit.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKojoLimit.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuKojoLimit.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShutokuKojoLimit.Location = New System.Drawing.Point(296, 414)
        Me.txtShutokuKojoLimit.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuKojoLimit.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuKojoLimit.Name = "txtShutokuKojoLimit"
        Me.txtShutokuKojoLimit.ReadOnly = True
        Me.txtShutokuKojoLimit.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Add1, GrapeCity.Win.Input.KeyActions.Subtract1, GrapeCity.Win.Input.KeyActions.Multiply1, GrapeCity.Win.Input.KeyActions.Divide1, GrapeCity.Win.Input.KeyActions.ToNextCell, GrapeCity.Win.Input.KeyActions.ToPrevCell})
        Me.txtShutokuKojoLimit.Size = New System.Drawing.Size(112, 20)
        Me.txtShutokuKojoLimit.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuKojoLimit.TabIndex = 2
        Me.txtShutokuKojoLimit.TabStop = False
        Me.txtShutokuKojoLimit.Tag = ""
        Me.txtShutokuKojoLimit.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShutokuKojoLimit.Value = Nothing
        '
        'lblNo11
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblNo11.Appearance = Appearance25
        Me.lblNo11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo11.Location = New System.Drawing.Point(267, 395)
    End Sub

End Class
