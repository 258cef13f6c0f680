Partial Public Class frmHtsB06x01_2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        txtOtherShunyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherShunyu1.Location = New System.Drawing.Point(355, 322)
        Me.txtOtherShunyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherShunyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherShunyu1.Name = "txtOtherShunyu1"
        Me.txtOtherShunyu1.ReadOnly = True
        Me.txtOtherShunyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherShunyu1.Size = New System.Drawing.Size(126, 18)
        Me.txtOtherShunyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShunyu1.TabIndex = 15
        Me.txtOtherShunyu1.TabStop = False
        Me.txtOtherShunyu1.Value = Nothing
        txtOtherKazeiShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKazeiShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherKazeiShotoku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherKazeiShotoku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherKazeiShotoku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKazeiShotoku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherKazeiShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherKazeiShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKazeiShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtOtherKazeiShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherKazeiShotoku1.Location = New System.Drawing.Point(522, 322)
        Me.txtOtherKazeiShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherKazeiShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherKazeiShotoku1.Name = "txtOtherKazeiShotoku1"
        Me.txtOtherKazeiShotoku1.ReadOnly = True
        Me.txtOtherKazeiShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherKazeiShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtOtherKazeiShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKazeiShotoku1.TabIndex = KambenDefultRows
        Me.txtOtherKazeiShotoku1.TabStop = False
        Me.txtOtherKazeiShotoku1.Value = Nothing
        txtOtherKojoShotoku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKojoShotoku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherKojoShotoku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherKojoShotoku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherKojoShotoku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKojoShotoku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherKojoShotoku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherKojoShotoku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKojoShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtOtherKojoShotoku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtOtherKojoShotoku1.Location = New System.Drawing.Point(683, 322)
        Me.txtOtherKojoShotoku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherKojoShotoku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherKojoShotoku1.Name = "txtOtherKojoShotoku1"
        Me.txtOtherKojoShotoku1.ReadOnly = True
        Me.txtOtherKojoShotoku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherKojoShotoku1.Size = New System.Drawing.Size(126, 18)
        Me.txtOtherKojoShotoku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKojoShotoku1.TabIndex = 17
        Me.txtOtherKojoShotoku1.TabStop = False
        Me.txtOtherKojoShotoku1.Value = Nothing
        txtShunyuTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuTotal1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuTotal1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuTotal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuTotal1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuTotal1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuTotal1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuTotal1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShunyuTotal1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShunyuTotal1.Location = New System.Drawing.Point(355, 392)
        Me.txtShunyuTotal1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuTotal1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuTotal1.Name = "txtShunyuTotal1"
        Me.txtShunyuTotal1.ReadOnly = True
        Me.txtShunyuTotal1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuTotal1.Size = New System.Drawing.Size(126, 18)
        Me.txtShunyuTotal1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotal1.TabIndex = 19
        Me.txtShunyuTotal1.TabStop = False
        Me.txtShunyuTotal1.Value = Nothing
        txtKazeiShotokuTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShotokuTotal1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiShotokuTotal1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiShotokuTotal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiShotokuTotal1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiShotokuTotal1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiShotokuTotal1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShotokuTotal1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShotokuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKazeiShotokuTotal1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKazeiShotokuTotal1.Location = New System.Drawing.Point(522, 392)
        Me.txtKazeiShotokuTotal1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiShotokuTotal1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiShotokuTotal1.Name = "txtKazeiShotokuTotal1"
        Me.txtKazeiShotokuTotal1.ReadOnly = True
        Me.txtKazeiShotokuTotal1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKazeiShotokuTotal1.Size = New System.Drawing.Size(126, 18)
        Me.txtKazeiShotokuTotal1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiShotokuTotal1.TabIndex = 20
        Me.txtKazeiShotokuTotal1.TabStop = False
        Me.txtKazeiShotokuTotal1.Value = Nothing
        txtKojoShotokuTotal1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuTotal1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuTotal1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKojoShotokuTotal1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuTotal1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuTotal1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuTotal1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuTotal1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKojoShotokuTotal1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuTotal1.Location = New System.Drawing.Point(683, 392)
        Me.txtKojoShotokuTotal1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuTotal1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuTotal1.Name = "txtKojoShotokuTotal1"
        Me.txtKojoShotokuTotal1.ReadOnly = True
        Me.txtKojoShotokuTotal1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoShotokuTotal1.Size = New System.Drawing.Size(126, 18)
        Me.txtKojoShotokuTotal1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuTotal1.TabIndex = 21
        Me.txtKojoShotokuTotal1.TabStop = False
        Me.txtKojoShotokuTotal1.Value = Nothing
        '
        'lblKbn_From
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblKbn_From.Appearance = Appearance61
        Me.lblKbn_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKbn_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKbn_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.lblKbn_From.JustifyFull = True
        Me.lblKbn_From.Location = New System.Drawing.Point(69, 10)
        Me.lblKbn_From.Name = "lblKbn_From"
        Me.lblKbn_From.Size = New System.Drawing.Size(208, 34)
        Me.lblKbn_From.TabIndex = 2843
        Me.lblKbn_From.Text = "区分"
        '
        'lblShunyuKingaku_From
        '
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku_From.Appearance = Appearance62
        Me.lblShunyuKingaku_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuKingaku_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuKingaku_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku_From.JustifyFull = True
        Me.lblShunyuKingaku_From.Location = New System.Drawing.Point(336, 3)
        Me.lblShunyuKingaku_From.Name = "lblShunyuKingaku_From"
        Me.lblShunyuKingaku_From.Size = New System.Drawing.Size(164, 32)
        Me.lblShunyuKingaku_From.TabIndex = 2852
        Me.lblShunyuKingaku_From.Text = "収入金額"
        '
        'lblShotokuZeigaku1_From
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblShotokuZeigaku1_From.Appearance = Appearance63
        Me.lblShotokuZeigaku1_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuZeigaku1_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuZeigaku1_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeigaku1_From.JustifyFull = True
        Me.lblShotokuZeigaku1_From.Location = New System.Drawing.Point(502, 5)
        Me.lblShotokuZeigaku1_From.Name = "lblShotokuZeigaku1_From"
        Me.lblShotokuZeigaku1_From.Size = New System.Drawing.Size(159, 15)
        Me.lblShotokuZeigaku1_From.TabIndex = 2851
        Me.lblShotokuZeigaku1_From.Text = " ①について課される"
        '
        'lblKojoShotokuZeigaku1_From
        '
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeigaku1_From.Appearance = Appearance64
        Me.lblKojoShotokuZeigaku1_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZeigaku1_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZeigaku1_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeigaku1_From.JustifyFull = True
        Me.lblKojoShotokuZeigaku1_From.Location = New System.Drawing.Point(665, 5)
        Me.lblKojoShotokuZeigaku1_From.Name = "lblKojoShotokuZeigaku1_From"
        Me.lblKojoShotokuZeigaku1_From.Size = New System.Drawing.Size(156, 15)
        Me.lblKojoShotokuZeigaku1_From.TabIndex = 2850
        Me.lblKojoShotokuZeigaku1_From.Text = " ②のうち控除を受ける"
        '
        'lblShotokuZeigaku2_From
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblShotokuZeigaku2_From.Appearance = Appearance65
        Me.lblShotokuZeigaku2_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuZeigaku2_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuZeigaku2_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZeigaku2_From.JustifyFull = True
        Me.lblShotokuZeigaku2_From.Location = New System.Drawing.Point(502, 20)
        Me.lblShotokuZeigaku2_From.Name = "lblShotokuZeigaku2_From"
        Me.lblShotokuZeigaku2_From.Size = New System.Drawing.Size(159, 14)
        Me.lblShotokuZeigaku2_From.TabIndex = 2897
        Me.lblShotokuZeigaku2_From.Text = "所得税額"
        '
        'lblShunyuKingaku_No
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblShunyuKingaku_No.Appearance = Appearance66
        Me.lblShunyuKingaku_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShunyuKingaku_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuKingaku_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuKingaku_No.Location = New System.Drawing.Point(412, 39)
        Me.lblShunyuKingaku_No.Margin = New System.Windows.Forms.Padding(0)
        Me.lblShunyuKingaku_No.Name = "lblShunyuKingaku_No"
        Me.lblShunyuKingaku_No.Size = New System.Drawing.Size(KambenDefultRows, KambenDefultRows)
        Me.lblShunyuKingaku_No.TabIndex = 2847
        Me.lblShunyuKingaku_No.Text = "①"
        '
        'lbllblShotokuZeigaku_No
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lbllblShotokuZeigaku_No.Appearance = Appearance67
        Me.lbllblShotokuZeigaku_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbllblShotokuZeigaku_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbllblShotokuZeigaku_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbllblShotokuZeigaku_No.Location = New System.Drawing.Point(577, 39)
        Me.lbllblShotokuZeigaku_No.Margin = New System.Windows.Forms.Padding(0)
        Me.lbllblShotokuZeigaku_No.Name = "lbllblShotokuZeigaku_No"
        Me.lbllblShotokuZeigaku_No.Size = New System.Drawing.Size(KambenDefultRows, KambenDefultRows)
        Me.lbllblShotokuZeigaku_No.TabIndex = 2854
        Me.lbllblShotokuZeigaku_No.Text = "②"
        '
        'lblKojoShotokuZeigaku2_From
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeigaku2_From.Appearance = Appearance68
        Me.lblKojoShotokuZeigaku2_From.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZeigaku2_From.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZeigaku2_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeigaku2_From.JustifyFull = True
        Me.lblKojoShotokuZeigaku2_From.Location = New System.Drawing.Point(665, 20)
        Me.lblKojoShotokuZeigaku2_From.Name = "lblKojoShotokuZeigaku2_From"
        Me.lblKojoShotokuZeigaku2_From.Size = New System.Drawing.Size(156, 14)
        Me.lblKojoShotokuZeigaku2_From.TabIndex = 2898
        Me.lblKojoShotokuZeigaku2_From.Text = "所得税額"
        '
        'lblKoshasaiYochokin_3
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKoshasaiYochokin_3.Appearance = Appearance69
        Me.lblKoshasaiYochokin_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKoshasaiYochokin_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoshasaiYochokin_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoshasaiYochokin_3.JustifyFull = True
        Me.lblKoshasaiYochokin_3.Location = New System.Drawing.Point(6, 86)
        Me.lblKoshasaiYochokin_3.Name = "lblKoshasaiYochokin_3"
        Me.lblKoshasaiYochokin_3.Size = New System.Drawing.Size(310, 13)
        Me.lblKoshasaiYochokin_3.TabIndex = 2899
        Me.lblKoshasaiYochokin_3.Text = "並びに特定公社債等運用投資信託の受益権及び"
        '
        'lblReikiHaito_1
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblReikiHaito_1.Appearance = Appearance70
        Me.lblReikiHaito_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblReikiHaito_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblReikiHaito_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReikiHaito_1.JustifyFull = True
        Me.lblReikiHaito_1.Location = New System.Drawing.Point(6, 117)
        Me.lblReikiHaito_1.Name = "lblReikiHaito_1"
        Me.lblReikiHaito_1.Size = New System.Drawing.Size(310, 13)
        Me.lblReikiHaito_1.TabIndex = 2899
        Me.lblReikiHaito_1.Text = "剰余金の配当（特定公社債等運用投資信託の受益権"
        '
        'lblReikiHaito_2
        '
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblReikiHaito_2.Appearance = Appearance71
        Me.lblReikiHaito_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblReikiHaito_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblReikiHaito_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReikiHaito_2.JustifyFull = True
        Me.lblReikiHaito_2.Location = New System.Drawing.Point(6, 132)
        Me.lblReikiHaito_2.Name = "lblReikiHaito_2"
        Me.lblReikiHaito_2.Size = New System.Drawing.Size(310, 13)
        Me.lblReikiHaito_2.TabIndex = 2899
        Me.lblReikiHaito_2.Text = "及び特定目的信託の社債的受益権に係るものを"
        '
        'lblKoshasaiYochokin_2
        '
        Appearance72.TextVAlignAsString = "Middle"
        Me.lblKoshasaiYochokin_2.Appearance = Appearance72
        Me.lblKoshasaiYochokin_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKoshasaiYochokin_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoshasaiYochokin_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoshasaiYochokin_2.JustifyFull = True
        Me.lblKoshasaiYochokin_2.Location = New System.Drawing.Point(6, 71)
        Me.lblKoshasaiYochokin_2.Name = "lblKoshasaiYochokin_2"
        Me.lblKoshasaiYochokin_2.Size = New System.Drawing.Size(310, 13)
        Me.lblKoshasaiYochokin_2.TabIndex = 2899
        Me.lblKoshasaiYochokin_2.Text = "投資信託及び公社債等運用投資信託の収益の分配"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(2, 1356)
        Me.JalnorexLine32.TabIndex = 2905
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(661, 2)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 418)
        Me.JalnorexLine44.TabIndex = 2841
        Me.JalnorexLine44.TabStop = False
        '
        'lblKojoShotokuZeigaku_No
        '
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeigaku_No.Appearance = Appearance73
        Me.lblKojoShotokuZeigaku_No.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZeigaku_No.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZeigaku_No.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeigaku_No.Location = New System.Drawing.Point(737, 39)
        Me.lblKojoShotokuZeigaku_No.Margin = New System.Windows.Forms.Padding(0)
        Me.lblKojoShotokuZeigaku_No.Name = "lblKojoShotokuZeigaku_No"
        Me.lblKojoShotokuZeigaku_No.Size = New System.Drawing.Size(KambenDefultRows, KambenDefultRows)
        Me.lblKojoShotokuZeigaku_No.TabIndex = 2855
        Me.lblKojoShotokuZeigaku_No.Text = "③"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(333, 36)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(494, 1)
        Me.JalnorexLine13.TabIndex = 2844
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(2, 54)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(825, 1)
        Me.JalnorexLine21.TabIndex = 2856
        Me.JalnorexLine21.TabStop = False
        '
        'pnlFukaShihon
        '
        Me.pnlFukaShihon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlFukaShihon.AutoScroll = True
        Me.pnlFukaShihon.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlFukaShihon.Controls.Add(Me.lblReikiHaito_4)
        Me.pnlFukaShihon.Controls.Add(Me.lblReikiHaito_3)
        Me.pnlFukaShihon.Controls.Add(Me.lblKoshasaiYochokin_4)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_3)
        Me.pnlFukaShihon.Controls.Add(Me.txtKojoShotokuTotal1Uchi)
        Me.pnlFukaShihon.Controls.Add(Me.lblKojoShotokuTotal1Uchi)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine29)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine32)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine92)
        Me.pnlFukaShihon.Controls.Add(Me.pnlShotokuKojo)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine2)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine21)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine13)
        Me.pnlFukaShihon.Controls.Add(Me.lblKojoShotokuZeigaku_No)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine44)
        Me.pnlFukaShihon.Controls.Add(Me.lblKoshasaiYochokin_2)
        Me.pnlFukaShihon.Controls.Add(Me.lblReikiHaito_2)
        Me.pnlFukaShihon.Controls.Add(Me.lblReikiHaito_1)
        Me.pnlFukaShihon.Controls.Add(Me.lblKoshasaiYochokin_3)
        Me.pnlFukaShihon.Controls.Add(Me.lblKojoShotokuZeigaku2_From)
        Me.pnlFukaShihon.Controls.Add(Me.lbllblShotokuZeigaku_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblShunyuKingaku_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuZeigaku2_From)
        Me.pnlFukaShihon.Controls.Add(Me.lblKojoShotokuZeigaku1_From)
        Me.pnlFukaShihon.Controls.Add(Me.lblShotokuZeigaku1_From)
        Me.pnlFukaShihon.Controls.Add(Me.lblShunyuKingaku_From)
        Me.pnlFukaShihon.Controls.Add(Me.lblKbn_From)
        Me.pnlFukaShihon.Controls.Add(Me.txtKojoShotokuTotal1)
        Me.pnlFukaShihon.Controls.Add(Me.txtKazeiShotokuTotal1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShunyuTotal1)
        Me.pnlFukaShihon.Controls.Add(Me.txtOtherKojoShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtOtherKazeiShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtOtherShunyu1)
        Me.pnlFukaShihon.Controls.Add(Me.txtWaribikisaiKojoShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtWaribikisaiKazeiShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtWaribikisaiShunyu1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiKojoShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiKazeiShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiShunyu1)
        Me.pnlFukaShihon.Controls.Add(Me.txtReikiHaitoKojoShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtReikiHaitoKazeiShotoku1)
        Me.pnlFukaShihon.Controls.Add(Me.txtReikiHaitoShunyu1)
        Me.pnlFukaShihon.Controls.Add(Me.txtKoshasaiYochokinKojoShotokuZei1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiKojoShotokuUchi1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiKazeiShotokuUchi1)
        Me.pnlFukaShihon.Controls.Add(Me.txtShintakuShuekiShunyuUchi1)
        Me.pnlFukaShihon.Controls.Add(Me.txtKoshasaiYochokinShunyuKin1)
        Me.pnlFukaShihon.Controls.Add(Me.lblTotal)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine26)
        Me.pnlFukaShihon.Controls.Add(Me.lblOther)
        Me.pnlFukaShihon.Controls.Add(Me.lblWaribikisai)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine28)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine30)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine33)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_KojoShotokuUchi)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_KazeiShotokuUchi)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_ShunyuUchi)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_2)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_1)
        Me.pnlFukaShihon.Controls.Add(Me.lblKoshasaiYochokin_1)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine36)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine37)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine41)
        Me.pnlFukaShihon.Controls.Add(Me.lblKoshasaiYochokin_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblKojoShotokuZeigaku_Yen1)
        Me.pnlFukaShihon.Controls.Add(Me.lbllblShotokuZeigaku_Yen)
        Me.pnlFukaShihon.Controls.Add(Me.lblShunyuKingaku_Yen)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine42)
        Me.pnlFukaShihon.Controls.Add(Me.txtKoshasaiYochokinKazeiShotokuZei1)
        Me.pnlFukaShihon.Controls.Add(Me.lblReikiHaito_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblShintakuShueki_No)
        Me.pnlFukaShihon.Controls.Add(Me.JalnorexLine1)
        Me.pnlFukaShihon.Controls.Add(Me.lblWaribikisai_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblOther_No)
        Me.pnlFukaShihon.Controls.Add(Me.lblTotal_No)
        Me.pnlFukaShihon.Location = New System.Drawing.Point(2, 30)
        Me.pnlFukaShihon.Name = "pnlFukaShihon"
        Me.pnlFukaShihon.Size = New System.Drawing.Size(845, 480)
        Me.pnlFukaShihon.TabIndex = 0
        '
        'lblReikiHaito_4
        '
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblReikiHaito_4.Appearance = Appearance74
        Me.lblReikiHaito_4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblReikiHaito_4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblReikiHaito_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReikiHaito_4.JustifyFull = True
        Me.lblReikiHaito_4.Location = New System.Drawing.Point(6, 162)
        Me.lblReikiHaito_4.Name = "lblReikiHaito_4"
    End Sub

End Class
