Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent メソッド
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        'txtSannyuNozeiJyutokin
        '
        Me.txtSannyuNozeiJyutokin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSannyuNozeiJyutokin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSannyuNozeiJyutokin.Name = "txtSannyuNozeiJyutokin"
        Me.txtSannyuNozeiJyutokin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSannyuNozeiJyutokin.Size = New System.Drawing.Size(137, 21)
        Me.txtSannyuNozeiJyutokin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSannyuNozeiJyutokin.TabIndex = 159
        Me.txtSannyuNozeiJyutokin.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSannyuNozeiJyutokin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSannyuNozeiJyutokin.Value = Nothing
        '
        'txtZenkiSihonShutsushi
        '
        Me.txtZenkiSihonShutsushi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiSihonShutsushi.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtZenkiSihonShutsushi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiSihonShutsushi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiSihonShutsushi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiSihonShutsushi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiSihonShutsushi.Location = New System.Drawing.Point(258, 1217)
        Me.txtZenkiSihonShutsushi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiSihonShutsushi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiSihonShutsushi.Name = "txtZenkiSihonShutsushi"
        Me.txtZenkiSihonShutsushi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZenkiSihonShutsushi.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiSihonShutsushi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiSihonShutsushi.TabIndex = 158
        Me.txtZenkiSihonShutsushi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtZenkiSihonShutsushi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZenkiSihonShutsushi.Value = Nothing
        '
        'lblEn7
        '
        Appearance108.TextHAlignAsString = "Center"
        Appearance108.TextVAlignAsString = "Middle"
        Me.lblEn7.Appearance = Appearance108
        Me.lblEn7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn7.Location = New System.Drawing.Point(392, 1204)
        Me.lblEn7.Name = "lblEn7"
        Me.lblEn7.Size = New System.Drawing.Size(18, 15)
        Me.lblEn7.TabIndex = 794
        Me.lblEn7.Text = "円"
        '
        'lblKei2No
        '
        Appearance109.TextHAlignAsString = "Center"
        Appearance109.TextVAlignAsString = "Middle"
        Me.lblKei2No.Appearance = Appearance109
        Me.lblKei2No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei2No.Location = New System.Drawing.Point(614, 1360)
        Me.lblKei2No.Name = "lblKei2No"
        Me.lblKei2No.Size = New System.Drawing.Size(19, 36)
        Me.lblKei2No.TabIndex = 788
        Me.lblKei2No.Text = "40"
        '
        'txtSpaceName6
        '
        Me.txtSpaceName6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpaceName6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSpaceName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpaceName6.HighlightText = True
        Me.txtSpaceName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSpaceName6.Location = New System.Drawing.Point(454, 1290)
        Me.txtSpaceName6.MaxHistoryCount = 20
        Me.txtSpaceName6.MaxLength = 16
        Me.txtSpaceName6.Name = "txtSpaceName6"
        Me.txtSpaceName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpaceName6.Size = New System.Drawing.Size(154, 21)
        Me.txtSpaceName6.TabIndex = 166
        Me.txtSpaceName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKaribaraiZeikinKeshiinNo
        '
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblKaribaraiZeikinKeshiinNo.Appearance = Appearance110
        Me.lblKaribaraiZeikinKeshiinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaribaraiZeikinKeshiinNo.Location = New System.Drawing.Point(614, 1321)
        Me.lblKaribaraiZeikinKeshiinNo.Name = "lblKaribaraiZeikinKeshiinNo"
        Me.lblKaribaraiZeikinKeshiinNo.Size = New System.Drawing.Size(19, 36)
        Me.lblKaribaraiZeikinKeshiinNo.TabIndex = 782
        Me.lblKaribaraiZeikinKeshiinNo.Text = "39"
        '
        'lblSpaceName6No
        '
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Middle"
        Me.lblSpaceName6No.Appearance = Appearance111
        Me.lblSpaceName6No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpaceName6No.Location = New System.Drawing.Point(614, 1282)
        Me.lblSpaceName6No.Name = "lblSpaceName6No"
        Me.lblSpaceName6No.Size = New System.Drawing.Size(19, 36)
        Me.lblSpaceName6No.TabIndex = 778
        Me.lblSpaceName6No.Text = "38"
        '
        'txtSpaceName5
        '
        Me.txtSpaceName5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpaceName5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSpaceName5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpaceName5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpaceName5.HighlightText = True
        Me.txtSpaceName5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSpaceName5.Location = New System.Drawing.Point(30, 1290)
        Me.txtSpaceName5.MaxHistoryCount = 20
        Me.txtSpaceName5.MaxLength = 20
        Me.txtSpaceName5.Name = "txtSpaceName5"
        Me.txtSpaceName5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpaceName5.Size = New System.Drawing.Size(165, 21)
        Me.txtSpaceName5.TabIndex = 160
        Me.txtSpaceName5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKei1No
        '
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblKei1No.Appearance = Appearance112
        Me.lblKei1No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei1No.Location = New System.Drawing.Point(202, 1321)
        Me.lblKei1No.Name = "lblKei1No"
        Me.lblKei1No.Size = New System.Drawing.Size(19, 36)
        Me.lblKei1No.TabIndex = 772
        Me.lblKei1No.Text = "33"
        '
        'lblSpaceName5No
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblSpaceName5No.Appearance = Appearance113
        Me.lblSpaceName5No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpaceName5No.Location = New System.Drawing.Point(202, 1283)
        Me.lblSpaceName5No.Name = "lblSpaceName5No"
        Me.lblSpaceName5No.Size = New System.Drawing.Size(19, 36)
        Me.lblSpaceName5No.TabIndex = 768
        Me.lblSpaceName5No.Text = "32"
        '
        'lblSannyuNozeiJyutokinNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblSannyuNozeiJyutokinNo.Appearance = Appearance10
        Me.lblSannyuNozeiJyutokinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSannyuNozeiJyutokinNo.Location = New System.Drawing.Point(202, 1243)
        Me.lblSannyuNozeiJyutokinNo.Name = "lblSannyuNozeiJyutokinNo"
        Me.lblSannyuNozeiJyutokinNo.Size = New System.Drawing.Size(19, 36)
        Me.lblSannyuNozeiJyutokinNo.TabIndex = 762
        Me.lblSannyuNozeiJyutokinNo.Text = "31"
        '
        'lblsunTitle
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblsunTitle.Appearance = Appearance9
        Me.lblsunTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsunTitle.JustifyFull = True
        Me.lblsunTitle.JustifyPaddingLeft = 130
        Me.lblsunTitle.JustifyPaddingRight = 130
        Me.lblsunTitle.Location = New System.Drawing.Point(5, 1174)
        Me.lblsunTitle.Name = "lblsunTitle"
        Me.lblsunTitle.Size = New System.Drawing.Size(816, 26)
        Me.lblsunTitle.TabIndex = 760
        Me.lblsunTitle.Text = "納税充当金の計算"
        '
        'txtSpace4Kin6
        '
        Me.txtSpace4Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace4Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpace4Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace4Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpace4Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace4Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace4Kin6.Location = New System.Drawing.Point(713, 1150)
        Me.txtSpace4Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin6.Name = "txtSpace4Kin6"
        Me.txtSpace4Kin6.ReadOnly = True
        Me.txtSpace4Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin6.TabIndex = 758
        Me.txtSpace4Kin6.TabStop = False
        Me.txtSpace4Kin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin6.Value = Nothing
        '
        'txtSpace4Kin2
        '
        Me.txtSpace4Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin2.Location = New System.Drawing.Point(269, 1150)
        Me.txtSpace4Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin2.Name = "txtSpace4Kin2"
        Me.txtSpace4Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin2.TabIndex = 154
        Me.txtSpace4Kin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin2.Value = Nothing
        '
        'txtSpace4Kin1
        '
        Me.txtSpace4Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin1.Location = New System.Drawing.Point(158, 1150)
        Me.txtSpace4Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin1.Name = "txtSpace4Kin1"
        Me.txtSpace4Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin1.TabIndex = 153
        Me.txtSpace4Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin1.Value = Nothing
        '
        'txtSpace4Kin4
        '
        Me.txtSpace4Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin4.Location = New System.Drawing.Point(491, 1150)
        Me.txtSpace4Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin4.Name = "txtSpace4Kin4"
        Me.txtSpace4Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin4.TabIndex = 156
        Me.txtSpace4Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin4.Value = Nothing
        '
        'txtSpace4Kin5
        '
        Me.txtSpace4Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin5.Location = New System.Drawing.Point(602, 1150)
        Me.txtSpace4Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin5.Name = "txtSpace4Kin5"
        Me.txtSpace4Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin5.TabIndex = 157
        Me.txtSpace4Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin5.Value = Nothing
        '
        'txtSpace4Kin3
        '
        Me.txtSpace4Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace4Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace4Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace4Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace4Kin3.Location = New System.Drawing.Point(380, 1150)
        Me.txtSpace4Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace4Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace4Kin3.Name = "txtSpace4Kin3"
        Me.txtSpace4Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace4Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace4Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace4Kin3.TabIndex = 155
        Me.txtSpace4Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace4Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace4Kin3.Value = Nothing
        '
        'txtSpace3Kin6
        '
        Me.txtSpace3Kin6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace3Kin6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace3Kin6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpace3Kin6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpace3Kin6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpace3Kin6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace3Kin6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpace3Kin6.Location = New System.Drawing.Point(713, 1126)
        Me.txtSpace3Kin6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin6.Name = "txtSpace3Kin6"
        Me.txtSpace3Kin6.ReadOnly = True
        Me.txtSpace3Kin6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace3Kin6.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin6.TabIndex = 746
        Me.txtSpace3Kin6.TabStop = False
        Me.txtSpace3Kin6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace3Kin6.Value = Nothing
        '
        'txtSpace3Kin2
        '
        Me.txtSpace3Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace3Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin2.Location = New System.Drawing.Point(269, 1126)
        Me.txtSpace3Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin2.Name = "txtSpace3Kin2"
        Me.txtSpace3Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace3Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin2.TabIndex = 148
        Me.txtSpace3Kin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace3Kin2.Value = Nothing
        '
        'txtSpace3Kin1
        '
        Me.txtSpace3Kin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace3Kin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin1.Location = New System.Drawing.Point(158, 1126)
        Me.txtSpace3Kin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin1.Name = "txtSpace3Kin1"
        Me.txtSpace3Kin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpace3Kin1.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin1.TabIndex = 147
        Me.txtSpace3Kin1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpace3Kin1.Value = Nothing
        '
        'txtSpace3Kin4
        '
        Me.txtSpace3Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyOrZero
        Me.txtSpace3Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.[Default], False, GrapeCity.Win.Input.Visibility.[Default], System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin4.Location = New System.Drawing.Point(491, 1126)
        Me.txtSpace3Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin4.Name = "txtSpace3Kin4"
    End Sub

End Class
