Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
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
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblNo7
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = Appearance1
        Me.lblNo7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(640, 37)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(18, 62)
        Me.lblNo7.TabIndex = 1240
        Me.lblNo7.Text = "7"
        '
        'lblNo6
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = Appearance2
        Me.lblNo6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(228, 292)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(18, 59)
        Me.lblNo6.TabIndex = 1239
        Me.lblNo6.Text = "6"
        '
        'lblNo5
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = Appearance3
        Me.lblNo5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(228, 240)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 48)
        Me.lblNo5.TabIndex = 1238
        Me.lblNo5.Text = "5"
        '
        'lblNo4
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = Appearance4
        Me.lblNo4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(228, 189)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 48)
        Me.lblNo4.TabIndex = 1237
        Me.lblNo4.Text = "4"
        '
        'lblNo3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = Appearance5
        Me.lblNo3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(228, 138)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 48)
        Me.lblNo3.TabIndex = 1236
        Me.lblNo3.Text = "3"
        '
        'lblNo2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = Appearance6
        Me.lblNo2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(228, 87)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 48)
        Me.lblNo2.TabIndex = 1235
        Me.lblNo2.Text = "2"
        '
        'lblNo1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = Appearance7
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(228, 36)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 48)
        Me.lblNo1.TabIndex = 1234
        Me.lblNo1.Text = "1"
        '
        'txtKojoGendogakuShichosonZei
        '
        Me.txtKojoGendogakuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuShichosonZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoGendogakuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuShichosonZei.Location = New System.Drawing.Point(263, 203)
        Me.txtKojoGendogakuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuShichosonZei.Name = "txtKojoGendogakuShichosonZei"
        Me.txtKojoGendogakuShichosonZei.ReadOnly = True
        Me.txtKojoGendogakuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuShichosonZei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoGendogakuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuShichosonZei.TabIndex = 4
        Me.txtKojoGendogakuShichosonZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuShichosonZei.Value = Nothing
        '
        'txtKojoGendogakuDofukenZei
        '
        Me.txtKojoGendogakuDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKojoGendogakuDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuDofukenZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuDofukenZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoGendogakuDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoGendogakuDofukenZei.Location = New System.Drawing.Point(263, 152)
        Me.txtKojoGendogakuDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuDofukenZei.Name = "txtKojoGendogakuDofukenZei"
        Me.txtKojoGendogakuDofukenZei.ReadOnly = True
        Me.txtKojoGendogakuDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuDofukenZei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoGendogakuDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuDofukenZei.TabIndex = 3
        Me.txtKojoGendogakuDofukenZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuDofukenZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuDofukenZei.Value = Nothing
        '
        'txtKojoGendogakuOver
        '
        Me.txtKojoGendogakuOver.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOver.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOver.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuOver.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoGendogakuOver.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOver.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOver.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOver.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOver.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOver.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOver.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOver.Location = New System.Drawing.Point(676, 311)
        Me.txtKojoGendogakuOver.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOver.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOver.Name = "txtKojoGendogakuOver"
        Me.txtKojoGendogakuOver.ReadOnly = True
        Me.txtKojoGendogakuOver.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOver.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendogakuOver.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOver.TabIndex = 12
        Me.txtKojoGendogakuOver.TabStop = False
        Me.txtKojoGendogakuOver.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOver.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOver.Value = Nothing
        '
        'txtKojoYoyuGaku
        '
        Me.txtKojoYoyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoYoyuGaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoYoyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGaku.Location = New System.Drawing.Point(676, 248)
        Me.txtKojoYoyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGaku.Name = "txtKojoYoyuGaku"
        Me.txtKojoYoyuGaku.ReadOnly = True
        Me.txtKojoYoyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoYoyuGaku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoYoyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGaku.TabIndex = 11
        Me.txtKojoYoyuGaku.TabStop = False
        Me.txtKojoYoyuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoYoyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGaku.Value = Nothing
        '
        'txtKojoYoyuGakuShichosonZei
        '
        Me.txtKojoYoyuGakuShichosonZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuShichosonZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuShichosonZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoYoyuGakuShichosonZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoYoyuGakuShichosonZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuShichosonZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuShichosonZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuShichosonZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuShichosonZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuShichosonZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuShichosonZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuShichosonZei.Location = New System.Drawing.Point(676, 186)
        Me.txtKojoYoyuGakuShichosonZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuShichosonZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuShichosonZei.Name = "txtKojoYoyuGakuShichosonZei"
        Me.txtKojoYoyuGakuShichosonZei.ReadOnly = True
        Me.txtKojoYoyuGakuShichosonZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoYoyuGakuShichosonZei.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoYoyuGakuShichosonZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuShichosonZei.TabIndex = 10
        Me.txtKojoYoyuGakuShichosonZei.TabStop = False
        Me.txtKojoYoyuGakuShichosonZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoYoyuGakuShichosonZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGakuShichosonZei.Value = Nothing
        '
        'txtKojoYoyuGakuDofukenZei
        '
        Me.txtKojoYoyuGakuDofukenZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuDofukenZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoYoyuGakuDofukenZei.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoYoyuGakuDofukenZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoYoyuGakuDofukenZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoYoyuGakuDofukenZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoYoyuGakuDofukenZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoYoyuGakuDofukenZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuDofukenZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuDofukenZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoYoyuGakuDofukenZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoYoyuGakuDofukenZei.Location = New System.Drawing.Point(676, 122)
        Me.txtKojoYoyuGakuDofukenZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoYoyuGakuDofukenZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoYoyuGakuDofukenZei.Name = "txtKojoYoyuGakuDofukenZei"
        Me.txtKojoYoyuGakuDofukenZei.ReadOnly = True
        Me.txtKojoYoyuGakuDofukenZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoYoyuGakuDofukenZei.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoYoyuGakuDofukenZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoYoyuGakuDofukenZei.TabIndex = 9
        Me.txtKojoYoyuGakuDofukenZei.TabStop = False
        Me.txtKojoYoyuGakuDofukenZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoYoyuGakuDofukenZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoYoyuGakuDofukenZei.Value = Nothing
        '
        'txtKojoForeignHojinZeigaku
        '
        Me.txtKojoForeignHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoForeignHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoForeignHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoForeignHojinZeigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoForeignHojinZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoForeignHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoForeignHojinZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoForeignHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoForeignHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoForeignHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoForeignHojinZeigaku.Location = New System.Drawing.Point(263, 311)
        Me.txtKojoForeignHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoForeignHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoForeignHojinZeigaku.Name = "txtKojoForeignHojinZeigaku"
        Me.txtKojoForeignHojinZeigaku.ReadOnly = True
        Me.txtKojoForeignHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoForeignHojinZeigaku.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoForeignHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoForeignHojinZeigaku.TabIndex = 7
        Me.txtKojoForeignHojinZeigaku.TabStop = False
        Me.txtKojoForeignHojinZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoForeignHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoForeignHojinZeigaku.Value = Nothing
        '
        'txtKojoGendogakuTotal
        '
        Me.txtKojoGendogakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.[Integer]
        Me.txtKojoGendogakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuTotal.Location = New System.Drawing.Point(263, 255)
        Me.txtKojoGendogakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuTotal.Name = "txtKojoGendogakuTotal"
        Me.txtKojoGendogakuTotal.ReadOnly = True
        Me.txtKojoGendogakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuTotal.Size = New System.Drawing.Size(124, 21)
        Me.txtKojoGendogakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuTotal.TabIndex = 6
        Me.txtKojoGendogakuTotal.TabStop = False
        Me.txtKojoGendogakuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuTotal.Value = Nothing
        '
        'lblTokiTotal
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Bottom"
        Me.lblTokiTotal.Appearance = Appearance8
        Me.lblTokiTotal.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiTotal.JustifyFull = True
        Me.lblTokiTotal.JustifyPaddingLeft = 10
        Me.lblTokiTotal.JustifyPaddingRight = 10
        Me.lblTokiTotal.Location = New System.Drawing.Point(6, 1400)
        Me.lblTokiTotal.Name = "lblTokiTotal"
        Me.lblTokiTotal.Size = New System.Drawing.Size(113, 16)
        Me.lblTokiTotal.TabIndex = 1223
        Me.lblTokiTotal.Text = "当期分"
        '
        'lblTotal
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblTotal.Appearance = Appearance9
        Me.lblTotal.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyFull = True
        Me.lblTotal.JustifyPaddingLeft = 10
        Me.lblTotal.JustifyPaddingRight = 10
        Me.lblTotal.Location = New System.Drawing.Point(6, 1244)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(113, 16)
        Me.lblTotal.TabIndex = 1222
        Me.lblTotal.Text = "合計"
        '
        'lblTokiShiyogakuCalc
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Top"
        Me.lblTokiShiyogakuCalc.Appearance = Appearance10
        Me.lblTokiShiyogakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShiyogakuCalc.Location = New System.Drawing.Point(623, 1400)
        Me.lblTokiShiyogakuCalc.Name = "lblTokiShiyogakuCalc"
        Me.lblTokiShiyogakuCalc.Size = New System.Drawing.Size(95, 22)
        Me.lblTokiShiyogakuCalc.TabIndex = 1221
        Me.lblTokiShiyogakuCalc.Text = "(別表六(ニのニ)｢20｣－(33の外))"
        '
        'lblTokiNo33_2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Bottom"
        Me.lblTokiNo33_2.Appearance = Appearance11
        Me.lblTokiNo33_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo33_2.Location = New System.Drawing.Point(622, 1450)
        Me.lblTokiNo33_2.Name = "lblTokiNo33_2"
        Me.lblTokiNo33_2.Size = New System.Drawing.Size(44, 13)
        Me.lblTokiNo33_2.TabIndex = 1220
        Me.lblTokiNo33_2.Text = "(33の②)"
        '
        'lblTokiNo33_5
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Bottom"
        Me.lblTokiNo33_5.Appearance = Appearance12
        Me.lblTokiNo33_5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo33_5.Location = New System.Drawing.Point(314, 1450)
        Me.lblTokiNo33_5.Name = "lblTokiNo33_5"
        Me.lblTokiNo33_5.Size = New System.Drawing.Size(44, 13)
        Me.lblTokiNo33_5.TabIndex = 1219
        Me.lblTokiNo33_5.Text = "(33の⑤)"
        '
        'lblTokiNo11
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblTokiNo11.Appearance = Appearance13
        Me.lblTokiNo11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo11.Location = New System.Drawing.Point(520, 1332)
        Me.lblTokiNo11.Name = "lblTokiNo11"
        Me.lblTokiNo11.Size = New System.Drawing.Size(23, 13)
        Me.lblTokiNo11.TabIndex = 1218
        Me.lblTokiNo11.Text = "(11)"
        '
        'lblTokiNo10
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Bottom"
        Me.lblTokiNo10.Appearance = Appearance14
        Me.lblTokiNo10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo10.Location = New System.Drawing.Point(211, 1450)
        Me.lblTokiNo10.Name = "lblTokiNo10"
        Me.lblTokiNo10.Size = New System.Drawing.Size(23, 13)
        Me.lblTokiNo10.TabIndex = 1217
        Me.lblTokiNo10.Text = "(10)"
        '
        'lblTokiNo9
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Bottom"
        Me.lblTokiNo9.Appearance = Appearance15
        Me.lblTokiNo9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo9.Location = New System.Drawing.Point(211, 1411)
        Me.lblTokiNo9.Name = "lblTokiNo9"
        Me.lblTokiNo9.Size = New System.Drawing.Size(17, 13)
        Me.lblTokiNo9.TabIndex = 1216
        Me.lblTokiNo9.Text = "(9)"
        '
        'lblTokiNo8
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Bottom"
        Me.lblTokiNo8.Appearance = Appearance16
        Me.lblTokiNo8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo8.Location = New System.Drawing.Point(211, 1372)
        Me.lblTokiNo8.Name = "lblTokiNo8"
        Me.lblTokiNo8.Size = New System.Drawing.Size(17, 13)
        Me.lblTokiNo8.TabIndex = 1215
        Me.lblTokiNo8.Text = "(8)"
        '
        'lblTokiNo7
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Bottom"
        Me.lblTokiNo7.Appearance = Appearance17
        Me.lblTokiNo7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNo7.Location = New System.Drawing.Point(210, 1332)
    End Sub

End Class
