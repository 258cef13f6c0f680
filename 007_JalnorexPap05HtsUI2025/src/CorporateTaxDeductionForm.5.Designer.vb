Partial Public Class frmHtsB06x15
    Inherits frmHtsTreePageBase

    '''<remarks>
    '''Windows フォーム デザイナで必要です。
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance123 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtYokukiChokaToukiShutokuZenkiKurikoshi
        '
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TabIndex = 28
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TabStop = False
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChokaToukiShutokuZenkiKurikoshi.Value = Nothing
        '
        'lblKuriShutokuGokei
        '
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Middle"
        Me.lblKuriShutokuGokei.Appearance = Appearance113
        Me.lblKuriShutokuGokei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriShutokuGokei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriShutokuGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriShutokuGokei.JustifyFull = True
        Me.lblKuriShutokuGokei.Location = New System.Drawing.Point(36, 1104)
        Me.lblKuriShutokuGokei.Name = "lblKuriShutokuGokei"
        Me.lblKuriShutokuGokei.Size = New System.Drawing.Size(120, 14)
        Me.lblKuriShutokuGokei.TabIndex = 186
        Me.lblKuriShutokuGokei.Text = "合計"
        '
        'lblKuriShutokuTokiBun
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblKuriShutokuTokiBun.Appearance = Appearance69
        Me.lblKuriShutokuTokiBun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriShutokuTokiBun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriShutokuTokiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriShutokuTokiBun.JustifyFull = True
        Me.lblKuriShutokuTokiBun.Location = New System.Drawing.Point(36, 1044)
        Me.lblKuriShutokuTokiBun.Name = "lblKuriShutokuTokiBun"
        Me.lblKuriShutokuTokiBun.Size = New System.Drawing.Size(120, 16)
        Me.lblKuriShutokuTokiBun.TabIndex = 182
        Me.lblKuriShutokuTokiBun.Text = "当期分"
        '
        'txtYokukiChokaSubTotalYokukiKurikoshi
        '
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Location = New System.Drawing.Point(668, 992)
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Name = "txtYokukiChokaSubTotalYokukiKurikoshi"
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.ReadOnly = True
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.TabIndex = 27
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.TabStop = False
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChokaSubTotalYokukiKurikoshi.Value = Nothing
        '
        'txtYokukiChokaSubTotalToukiKojo
        '
        Me.txtYokukiChokaSubTotalToukiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalToukiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaSubTotalToukiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChokaSubTotalToukiKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaSubTotalToukiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalToukiKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaSubTotalToukiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalToukiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalToukiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaSubTotalToukiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalToukiKojo.Location = New System.Drawing.Point(460, 992)
        Me.txtYokukiChokaSubTotalToukiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaSubTotalToukiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaSubTotalToukiKojo.Name = "txtYokukiChokaSubTotalToukiKojo"
        Me.txtYokukiChokaSubTotalToukiKojo.ReadOnly = True
        Me.txtYokukiChokaSubTotalToukiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChokaSubTotalToukiKojo.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaSubTotalToukiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalToukiKojo.TabIndex = 26
        Me.txtYokukiChokaSubTotalToukiKojo.TabStop = False
        Me.txtYokukiChokaSubTotalToukiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChokaSubTotalToukiKojo.Value = Nothing
        '
        'txtYokukiChokaSubTotalZenkiKurikoshi
        '
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Location = New System.Drawing.Point(244, 992)
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Name = "txtYokukiChokaSubTotalZenkiKurikoshi"
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.ReadOnly = True
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.TabIndex = 25
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.TabStop = False
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChokaSubTotalZenkiKurikoshi.Value = Nothing
        '
        'lblKuriShutokuKei
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKuriShutokuKei.Appearance = Appearance34
        Me.lblKuriShutokuKei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriShutokuKei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriShutokuKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriShutokuKei.Location = New System.Drawing.Point(36, 984)
        Me.lblKuriShutokuKei.Name = "lblKuriShutokuKei"
        Me.lblKuriShutokuKei.Size = New System.Drawing.Size(120, 16)
        Me.lblKuriShutokuKei.TabIndex = 180
        Me.lblKuriShutokuKei.Text = "計"
        '
        'txtYokukiChoka2YokukiKurikoshi
        '
        Me.txtYokukiChoka2YokukiKurikoshi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2YokukiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka2YokukiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChoka2YokukiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka2YokukiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2YokukiKurikoshi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChoka2YokukiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2YokukiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2YokukiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2YokukiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2YokukiKurikoshi.Location = New System.Drawing.Point(668, 932)
        Me.txtYokukiChoka2YokukiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka2YokukiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka2YokukiKurikoshi.Name = "txtYokukiChoka2YokukiKurikoshi"
        Me.txtYokukiChoka2YokukiKurikoshi.ReadOnly = True
        Me.txtYokukiChoka2YokukiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka2YokukiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka2YokukiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2YokukiKurikoshi.TabIndex = 24
        Me.txtYokukiChoka2YokukiKurikoshi.TabStop = False
        Me.txtYokukiChoka2YokukiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka2YokukiKurikoshi.Value = Nothing
        '
        'txtYokukiChoka2ToukiKojo
        '
        Me.txtYokukiChoka2ToukiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2ToukiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka2ToukiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChoka2ToukiKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka2ToukiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka2ToukiKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChoka2ToukiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2ToukiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2ToukiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2ToukiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka2ToukiKojo.Location = New System.Drawing.Point(460, 932)
        Me.txtYokukiChoka2ToukiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka2ToukiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka2ToukiKojo.Name = "txtYokukiChoka2ToukiKojo"
        Me.txtYokukiChoka2ToukiKojo.ReadOnly = True
        Me.txtYokukiChoka2ToukiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka2ToukiKojo.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka2ToukiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2ToukiKojo.TabIndex = 22
        Me.txtYokukiChoka2ToukiKojo.TabStop = False
        Me.txtYokukiChoka2ToukiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka2ToukiKojo.Value = Nothing
        '
        'txtYokukiChoka1ToukiKojo
        '
        Me.txtYokukiChoka1ToukiKojo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka1ToukiKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka1ToukiKojo.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChoka1ToukiKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka1ToukiKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiChoka1ToukiKojo.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiChoka1ToukiKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka1ToukiKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ToukiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka1ToukiKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYokukiChoka1ToukiKojo.Location = New System.Drawing.Point(460, 876)
        Me.txtYokukiChoka1ToukiKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka1ToukiKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka1ToukiKojo.Name = "txtYokukiChoka1ToukiKojo"
        Me.txtYokukiChoka1ToukiKojo.ReadOnly = True
        Me.txtYokukiChoka1ToukiKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka1ToukiKojo.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka1ToukiKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ToukiKojo.TabIndex = 18
        Me.txtYokukiChoka1ToukiKojo.TabStop = False
        Me.txtYokukiChoka1ToukiKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka1ToukiKojo.Value = Nothing
        '
        'txtYokukiChoka2ZenkiKurikoshi
        '
        Me.txtYokukiChoka2ZenkiKurikoshi.BackColor = System.Drawing.Color.White
        Me.txtYokukiChoka2ZenkiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka2ZenkiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChoka2ZenkiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka2ZenkiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYokukiChoka2ZenkiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiChoka2ZenkiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2ZenkiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka2ZenkiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiChoka2ZenkiKurikoshi.Location = New System.Drawing.Point(244, 932)
        Me.txtYokukiChoka2ZenkiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka2ZenkiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka2ZenkiKurikoshi.Name = "txtYokukiChoka2ZenkiKurikoshi"
        Me.txtYokukiChoka2ZenkiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka2ZenkiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka2ZenkiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka2ZenkiKurikoshi.TabIndex = 21
        Me.txtYokukiChoka2ZenkiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka2ZenkiKurikoshi.Value = Nothing
        '
        'txtYokukiChoka1ZenkiKurikoshi
        '
        Me.txtYokukiChoka1ZenkiKurikoshi.BackColor = System.Drawing.Color.White
        Me.txtYokukiChoka1ZenkiKurikoshi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiChoka1ZenkiKurikoshi.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtYokukiChoka1ZenkiKurikoshi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiChoka1ZenkiKurikoshi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtYokukiChoka1ZenkiKurikoshi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiChoka1ZenkiKurikoshi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ZenkiKurikoshi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiChoka1ZenkiKurikoshi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtYokukiChoka1ZenkiKurikoshi.Location = New System.Drawing.Point(244, 852)
        Me.txtYokukiChoka1ZenkiKurikoshi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiChoka1ZenkiKurikoshi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiChoka1ZenkiKurikoshi.Name = "txtYokukiChoka1ZenkiKurikoshi"
        Me.txtYokukiChoka1ZenkiKurikoshi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiChoka1ZenkiKurikoshi.Size = New System.Drawing.Size(112, 20)
        Me.txtYokukiChoka1ZenkiKurikoshi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiChoka1ZenkiKurikoshi.TabIndex = 16
        Me.txtYokukiChoka1ZenkiKurikoshi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtYokukiChoka1ZenkiKurikoshi.Value = Nothing
        '
        'lblNo25
        '
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Middle"
        Me.lblNo25.Appearance = Appearance114
        Me.lblNo25.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo25.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo25.Location = New System.Drawing.Point(708, 820)
        Me.lblNo25.Name = "lblNo25"
        Me.lblNo25.Size = New System.Drawing.Size(25, 20)
        Me.lblNo25.TabIndex = 172
        Me.lblNo25.Text = "25"
        '
        'lblNo24
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblNo24.Appearance = Appearance119
        Me.lblNo24.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo24.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo24.Location = New System.Drawing.Point(504, 820)
        Me.lblNo24.Name = "lblNo24"
        Me.lblNo24.Size = New System.Drawing.Size(25, 20)
        Me.lblNo24.TabIndex = 171
        Me.lblNo24.Text = "24"
        '
        'lblYokukiChoka2YokukiKurikoshi2
        '
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblYokukiChoka2YokukiKurikoshi2.Appearance = Appearance120
        Me.lblYokukiChoka2YokukiKurikoshi2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiChoka2YokukiKurikoshi2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiChoka2YokukiKurikoshi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiChoka2YokukiKurikoshi2.Location = New System.Drawing.Point(660, 800)
        Me.lblYokukiChoka2YokukiKurikoshi2.Name = "lblYokukiChoka2YokukiKurikoshi2"
        Me.lblYokukiChoka2YokukiKurikoshi2.Size = New System.Drawing.Size(120, 16)
        Me.lblYokukiChoka2YokukiKurikoshi2.TabIndex = 168
        Me.lblYokukiChoka2YokukiKurikoshi2.Text = "(23)－(24)"
        '
        'lblYokukiChoka2YokukiKurikoshi1
        '
        Appearance123.TextVAlignAsString = "Middle"
        Me.lblYokukiChoka2YokukiKurikoshi1.Appearance = Appearance123
        Me.lblYokukiChoka2YokukiKurikoshi1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiChoka2YokukiKurikoshi1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiChoka2YokukiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiChoka2YokukiKurikoshi1.JustifyFull = True
        Me.lblYokukiChoka2YokukiKurikoshi1.Location = New System.Drawing.Point(624, 784)
        Me.lblYokukiChoka2YokukiKurikoshi1.Name = "lblYokukiChoka2YokukiKurikoshi1"
        Me.lblYokukiChoka2YokukiKurikoshi1.Size = New System.Drawing.Size(192, 16)
        Me.lblYokukiChoka2YokukiKurikoshi1.TabIndex = 167
        Me.lblYokukiChoka2YokukiKurikoshi1.Text = "翌期繰越額"
        '
        'lblYokukiChoka1ToukiKojo
        '
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblYokukiChoka1ToukiKojo.Appearance = Appearance121
        Me.lblYokukiChoka1ToukiKojo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiChoka1ToukiKojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiChoka1ToukiKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiChoka1ToukiKojo.JustifyFull = True
        Me.lblYokukiChoka1ToukiKojo.Location = New System.Drawing.Point(420, 788)
        Me.lblYokukiChoka1ToukiKojo.Name = "lblYokukiChoka1ToukiKojo"
        Me.lblYokukiChoka1ToukiKojo.Size = New System.Drawing.Size(192, 24)
        Me.lblYokukiChoka1ToukiKojo.TabIndex = 165
        Me.lblYokukiChoka1ToukiKojo.Text = "当期控除可能額"
        '
        'lblYokukiChoka1JigyoNendo1
        '
        Appearance122.TextVAlignAsString = "Middle"
        Me.lblYokukiChoka1JigyoNendo1.Appearance = Appearance122
        Me.lblYokukiChoka1JigyoNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiChoka1JigyoNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiChoka1JigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiChoka1JigyoNendo1.JustifyFull = True
        Me.lblYokukiChoka1JigyoNendo1.Location = New System.Drawing.Point(36, 804)
        Me.lblYokukiChoka1JigyoNendo1.Name = "lblYokukiChoka1JigyoNendo1"
        Me.lblYokukiChoka1JigyoNendo1.Size = New System.Drawing.Size(120, 16)
        Me.lblYokukiChoka1JigyoNendo1.TabIndex = 158
        Me.lblYokukiChoka1JigyoNendo1.Text = "事業年度"
        '
        'lblNo23
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblNo23.Appearance = Appearance35
        Me.lblNo23.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNo23.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo23.Location = New System.Drawing.Point(288, 820)
        Me.lblNo23.Name = "lblNo23"
        Me.lblNo23.Size = New System.Drawing.Size(25, 20)
        Me.lblNo23.TabIndex = 170
        Me.lblNo23.Text = "23"
        '
        'lblYokukiChoka1ZenkiKurikoshi1
        '
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblYokukiChoka1ZenkiKurikoshi1.Appearance = Appearance70
        Me.lblYokukiChoka1ZenkiKurikoshi1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokukiChoka1ZenkiKurikoshi1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokukiChoka1ZenkiKurikoshi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokukiChoka1ZenkiKurikoshi1.JustifyFull = True
        Me.lblYokukiChoka1ZenkiKurikoshi1.Location = New System.Drawing.Point(196, 788)
        Me.lblYokukiChoka1ZenkiKurikoshi1.Name = "lblYokukiChoka1ZenkiKurikoshi1"
        Me.lblYokukiChoka1ZenkiKurikoshi1.Size = New System.Drawing.Size(216, 24)
        Me.lblYokukiChoka1ZenkiKurikoshi1.TabIndex = 161
        Me.lblYokukiChoka1ZenkiKurikoshi1.Text = "前期繰越額又は当期税額控除限度額"
        '
        'txtHojinZeiSpacialKojoGaku
        '
        Me.txtHojinZeiSpacialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiSpacialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiSpacialKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Clear
        Me.txtHojinZeiSpacialKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZeiSpacialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiSpacialKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZeiSpacialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZeiSpacialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiSpacialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiSpacialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZeiSpacialKojoGaku.Location = New System.Drawing.Point(704, 685)
        Me.txtHojinZeiSpacialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeiSpacialKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeiSpacialKojoGaku.Name = "txtHojinZeiSpacialKojoGaku"
        Me.txtHojinZeiSpacialKojoGaku.ReadOnly = True
    End Sub

End Class
