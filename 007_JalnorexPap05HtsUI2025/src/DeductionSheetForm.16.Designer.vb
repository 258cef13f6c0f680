Partial Public Class frmHtsB04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance79 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance80 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtGensanKurimodoshiKanpuKin3
        '
        Me.txtGensanKurimodoshiKanpuKin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanKurimodoshiKanpuKin3.Name = "txtGensanKurimodoshiKanpuKin3"
        Me.txtGensanKurimodoshiKanpuKin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanKurimodoshiKanpuKin3.Size = New System.Drawing.Size(116, 20)
        Me.txtGensanKurimodoshiKanpuKin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKurimodoshiKanpuKin3.TabIndex = 12
        Me.txtGensanKurimodoshiKanpuKin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanKurimodoshiKanpuKin3.Value = Nothing
        '
        'txtGensanKagonoKanpuKin2
        '
        Me.txtGensanKagonoKanpuKin2.BackColor = System.Drawing.Color.White
        Me.txtGensanKagonoKanpuKin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanKagonoKanpuKin2.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanKagonoKanpuKin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanKagonoKanpuKin2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtGensanKagonoKanpuKin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanKagonoKanpuKin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKagonoKanpuKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanKagonoKanpuKin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanKagonoKanpuKin2.Location = New System.Drawing.Point(490, 785)
        Me.txtGensanKagonoKanpuKin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanKagonoKanpuKin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanKagonoKanpuKin2.Name = "txtGensanKagonoKanpuKin2"
        Me.txtGensanKagonoKanpuKin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanKagonoKanpuKin2.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanKagonoKanpuKin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKagonoKanpuKin2.TabIndex = 11
        Me.txtGensanKagonoKanpuKin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanKagonoKanpuKin2.Value = Nothing
        '
        'lblGensanKurimodoshiKanpuKinAsterisk
        '
        Appearance79.TextHAlignAsString = "Center"
        Appearance79.TextVAlignAsString = "Middle"
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Appearance = Appearance79
        Me.lblGensanKurimodoshiKanpuKinAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKurimodoshiKanpuKinAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Location = New System.Drawing.Point(627, 815)
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Name = "lblGensanKurimodoshiKanpuKinAsterisk"
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblGensanKurimodoshiKanpuKinAsterisk.TabIndex = 165
        Me.lblGensanKurimodoshiKanpuKinAsterisk.Text = "※"
        '
        'lblGensanFusannyugakuAsterisk
        '
        Appearance80.TextHAlignAsString = "Center"
        Appearance80.TextVAlignAsString = "Middle"
        Me.lblGensanFusannyugakuAsterisk.Appearance = Appearance80
        Me.lblGensanFusannyugakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanFusannyugakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanFusannyugakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanFusannyugakuAsterisk.Location = New System.Drawing.Point(627, 675)
        Me.lblGensanFusannyugakuAsterisk.Name = "lblGensanFusannyugakuAsterisk"
        Me.lblGensanFusannyugakuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblGensanFusannyugakuAsterisk.TabIndex = 157
        Me.lblGensanFusannyugakuAsterisk.Text = "※"
        '
        'lblGensanShokeiAsterisk
        '
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblGensanShokeiAsterisk.Appearance = Appearance81
        Me.lblGensanShokeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanShokeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanShokeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanShokeiAsterisk.Location = New System.Drawing.Point(627, 1112)
        Me.lblGensanShokeiAsterisk.Name = "lblGensanShokeiAsterisk"
        Me.lblGensanShokeiAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblGensanShokeiAsterisk.TabIndex = 172
        Me.lblGensanShokeiAsterisk.Text = "外 ※"
        '
        'txtGensanShokei31
        '
        Me.txtGensanShokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanShokei31.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanShokei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanShokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanShokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanShokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei31.Location = New System.Drawing.Point(697, 1111)
        Me.txtGensanShokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanShokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanShokei31.Name = "txtGensanShokei31"
        Me.txtGensanShokei31.ReadOnly = True
        Me.txtGensanShokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanShokei31.Size = New System.Drawing.Size(116, 20)
        Me.txtGensanShokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei31.TabIndex = 0
        Me.txtGensanShokei31.TabStop = False
        Me.txtGensanShokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanShokei31.Value = Nothing
        '
        'txtGensanShokei32
        '
        Me.txtGensanShokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanShokei32.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanShokei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanShokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanShokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanShokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei32.Location = New System.Drawing.Point(697, 1134)
        Me.txtGensanShokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanShokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanShokei32.Name = "txtGensanShokei32"
        Me.txtGensanShokei32.ReadOnly = True
        Me.txtGensanShokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanShokei32.Size = New System.Drawing.Size(116, 20)
        Me.txtGensanShokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei32.TabIndex = 0
        Me.txtGensanShokei32.TabStop = False
        Me.txtGensanShokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanShokei32.Value = Nothing
        '
        'txtGensanShokei2
        '
        Me.txtGensanShokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanShokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanShokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanShokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanShokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanShokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei2.Location = New System.Drawing.Point(490, 1123)
        Me.txtGensanShokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanShokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanShokei2.Name = "txtGensanShokei2"
        Me.txtGensanShokei2.ReadOnly = True
        Me.txtGensanShokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanShokei2.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanShokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei2.TabIndex = 0
        Me.txtGensanShokei2.TabStop = False
        Me.txtGensanShokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanShokei2.Value = Nothing
        '
        'txtGensanShokei1
        '
        Me.txtGensanShokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanShokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanShokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanShokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanShokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanShokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanShokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanShokei1.Location = New System.Drawing.Point(354, 1123)
        Me.txtGensanShokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanShokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanShokei1.Name = "txtGensanShokei1"
        Me.txtGensanShokei1.ReadOnly = True
        Me.txtGensanShokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanShokei1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanShokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanShokei1.TabIndex = 0
        Me.txtGensanShokei1.TabStop = False
        Me.txtGensanShokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanShokei1.Value = Nothing
        '
        'txtGensanJigyoZeigaku1
        '
        Me.txtGensanJigyoZeigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanJigyoZeigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanJigyoZeigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanJigyoZeigaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanJigyoZeigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanJigyoZeigaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanJigyoZeigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanJigyoZeigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanJigyoZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanJigyoZeigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanJigyoZeigaku1.Location = New System.Drawing.Point(354, 645)
        Me.txtGensanJigyoZeigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanJigyoZeigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanJigyoZeigaku1.Name = "txtGensanJigyoZeigaku1"
        Me.txtGensanJigyoZeigaku1.ReadOnly = True
        Me.txtGensanJigyoZeigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanJigyoZeigaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanJigyoZeigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanJigyoZeigaku1.TabIndex = 0
        Me.txtGensanJigyoZeigaku1.TabStop = False
        Me.txtGensanJigyoZeigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanJigyoZeigaku1.Value = Nothing
        '
        'txtGensanJigyoZeigaku2
        '
        Me.txtGensanJigyoZeigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanJigyoZeigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanJigyoZeigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanJigyoZeigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanJigyoZeigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanJigyoZeigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanJigyoZeigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanJigyoZeigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanJigyoZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanJigyoZeigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanJigyoZeigaku2.Location = New System.Drawing.Point(490, 645)
        Me.txtGensanJigyoZeigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanJigyoZeigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanJigyoZeigaku2.Name = "txtGensanJigyoZeigaku2"
        Me.txtGensanJigyoZeigaku2.ReadOnly = True
        Me.txtGensanJigyoZeigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanJigyoZeigaku2.Size = New System.Drawing.Size(129, 20)
        Me.txtGensanJigyoZeigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanJigyoZeigaku2.TabIndex = 0
        Me.txtGensanJigyoZeigaku2.TabStop = False
        Me.txtGensanJigyoZeigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanJigyoZeigaku2.Value = Nothing
        '
        'txtGensanKurimodoshiKanpuKin1
        '
        Me.txtGensanKurimodoshiKanpuKin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanKurimodoshiKanpuKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanKurimodoshiKanpuKin1.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanKurimodoshiKanpuKin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanKurimodoshiKanpuKin1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanKurimodoshiKanpuKin1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanKurimodoshiKanpuKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanKurimodoshiKanpuKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKurimodoshiKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanKurimodoshiKanpuKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanKurimodoshiKanpuKin1.Location = New System.Drawing.Point(354, 813)
        Me.txtGensanKurimodoshiKanpuKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanKurimodoshiKanpuKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanKurimodoshiKanpuKin1.Name = "txtGensanKurimodoshiKanpuKin1"
        Me.txtGensanKurimodoshiKanpuKin1.ReadOnly = True
        Me.txtGensanKurimodoshiKanpuKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanKurimodoshiKanpuKin1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanKurimodoshiKanpuKin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKurimodoshiKanpuKin1.TabIndex = 0
        Me.txtGensanKurimodoshiKanpuKin1.TabStop = False
        Me.txtGensanKurimodoshiKanpuKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanKurimodoshiKanpuKin1.Value = Nothing
        '
        'txtGensanKagonoKanpuKin1
        '
        Me.txtGensanKagonoKanpuKin1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanKagonoKanpuKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanKagonoKanpuKin1.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanKagonoKanpuKin1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanKagonoKanpuKin1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanKagonoKanpuKin1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanKagonoKanpuKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanKagonoKanpuKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKagonoKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanKagonoKanpuKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanKagonoKanpuKin1.Location = New System.Drawing.Point(354, 785)
        Me.txtGensanKagonoKanpuKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanKagonoKanpuKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanKagonoKanpuKin1.Name = "txtGensanKagonoKanpuKin1"
        Me.txtGensanKagonoKanpuKin1.ReadOnly = True
        Me.txtGensanKagonoKanpuKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanKagonoKanpuKin1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanKagonoKanpuKin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanKagonoKanpuKin1.TabIndex = 0
        Me.txtGensanKagonoKanpuKin1.TabStop = False
        Me.txtGensanKagonoKanpuKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanKagonoKanpuKin1.Value = Nothing
        '
        'txtGensanFusannyugaku1
        '
        Me.txtGensanFusannyugaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanFusannyugaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanFusannyugaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ReturnNullValue
        Me.txtGensanFusannyugaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanFusannyugaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanFusannyugaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanFusannyugaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanFusannyugaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanFusannyugaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanFusannyugaku1.Location = New System.Drawing.Point(354, 673)
        Me.txtGensanFusannyugaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanFusannyugaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanFusannyugaku1.Name = "txtGensanFusannyugaku1"
        Me.txtGensanFusannyugaku1.ReadOnly = True
        Me.txtGensanFusannyugaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanFusannyugaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanFusannyugaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtGensanFusannyugaku1.TabIndex = 0
        Me.txtGensanFusannyugaku1.TabStop = False
        Me.txtGensanFusannyugaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGensanFusannyugaku1.Value = Nothing
        '
        'lblGensanShokei1
        '
        Appearance83.TextHAlignAsString = "Center"
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblGensanShokei1.Appearance = Appearance83
        Me.lblGensanShokei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanShokei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanShokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanShokei1.Location = New System.Drawing.Point(36, 1110)
        Me.lblGensanShokei1.Name = "lblGensanShokei1"
        Me.lblGensanShokei1.Size = New System.Drawing.Size(288, 46)
        Me.lblGensanShokei1.TabIndex = 170
        Me.lblGensanShokei1.Text = "小　　　　計"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line1
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 1159)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine32.TabIndex = 173
        Me.JalnorexLine32.TabStop = False
        '
        'lblGensanJigyoZeigaku2
        '
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblGensanJigyoZeigaku2.Appearance = Appearance84
        Me.lblGensanJigyoZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanJigyoZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanJigyoZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanJigyoZeigaku2.Location = New System.Drawing.Point(329, 645)
        Me.lblGensanJigyoZeigaku2.Name = "lblGensanJigyoZeigaku2"
        Me.lblGensanJigyoZeigaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanJigyoZeigaku2.TabIndex = 149
        Me.lblGensanJigyoZeigaku2.Text = "13"
        '
        'lblGensanFusannyugaku3
        '
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblGensanFusannyugaku3.Appearance = Appearance89
        Me.lblGensanFusannyugaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanFusannyugaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanFusannyugaku3.Location = New System.Drawing.Point(329, 673)
        Me.lblGensanFusannyugaku3.Name = "lblGensanFusannyugaku3"
        Me.lblGensanFusannyugaku3.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanFusannyugaku3.TabIndex = 155
        Me.lblGensanFusannyugaku3.Text = "14"
        '
        'lblGensanForeign3
        '
        Appearance90.TextHAlignAsString = "Center"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblGensanForeign3.Appearance = Appearance90
        Me.lblGensanForeign3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanForeign3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanForeign3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanForeign3.Location = New System.Drawing.Point(329, 701)
        Me.lblGensanForeign3.Name = "lblGensanForeign3"
        Me.lblGensanForeign3.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanForeign3.TabIndex = 159
        Me.lblGensanForeign3.Text = "15"
        '
        'lblGensanKagonoKanpuKin2
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblGensanKagonoKanpuKin2.Appearance = Appearance91
    End Sub

End Class
