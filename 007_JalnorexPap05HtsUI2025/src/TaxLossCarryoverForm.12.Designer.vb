Partial Public Class frmHtsB16x10
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart8()
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.TabIndex = 1437
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 384)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine11.TabIndex = 1436
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(493, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine10.TabIndex = 1435
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(604, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine7.TabIndex = 1434
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(715, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine6.TabIndex = 1433
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(382, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine4.TabIndex = 1432
        Me.JalnorexLine4.TabStop = False
        '
        'lblKurinobeShohizegaku2
        '
        appearance38.TextVAlignAsString = "Middle"
        Me.lblKurinobeShohizegaku2.Appearance = appearance38
        Me.lblKurinobeShohizegaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeShohizegaku2.JustifyFull = True
        Me.lblKurinobeShohizegaku2.Location = New System.Drawing.Point(9, 64)
        Me.lblKurinobeShohizegaku2.Name = "lblKurinobeShohizegaku2"
        Me.lblKurinobeShohizegaku2.Size = New System.Drawing.Size(128, 16)
        Me.lblKurinobeShohizegaku2.TabIndex = 1431
        Me.lblKurinobeShohizegaku2.Text = "(発生した事業年度)"
        '
        'lblTokiBun
        '
        appearance66.TextHAlignAsString = "Center"
        appearance66.TextVAlignAsString = "Middle"
        Me.lblTokiBun.Appearance = appearance66
        Me.lblTokiBun.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiBun.JustifyFull = True
        Me.lblTokiBun.Location = New System.Drawing.Point(743, 72)
        Me.lblTokiBun.Name = "lblTokiBun"
        Me.lblTokiBun.Size = New System.Drawing.Size(56, 16)
        Me.lblTokiBun.TabIndex = 1430
        Me.lblTokiBun.Text = "(当期分)"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(825, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1025)
        Me.JalnorexLine3.TabIndex = 1429
        Me.JalnorexLine3.TabStop = False
        '
        'txtTokiSonkinKeirigaku6
        '
        Me.txtTokiSonkinKeirigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku6.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku6.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku6.Location = New System.Drawing.Point(719, 216)
        Me.txtTokiSonkinKeirigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku6.Name = "txtTokiSonkinKeirigaku6"
        Me.txtTokiSonkinKeirigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku6.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku6.TabIndex = 56
        Me.txtTokiSonkinKeirigaku6.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku6.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku6.Value = Nothing
        '
        'txtTokiSonkinKeirigaku5
        '
        Me.txtTokiSonkinKeirigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku5.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku5.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku5.Location = New System.Drawing.Point(608, 216)
        Me.txtTokiSonkinKeirigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku5.Name = "txtTokiSonkinKeirigaku5"
        Me.txtTokiSonkinKeirigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku5.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku5.TabIndex = 48
        Me.txtTokiSonkinKeirigaku5.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku5.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku5.Value = Nothing
        '
        'txtTokiSonkinKeirigaku4
        '
        Me.txtTokiSonkinKeirigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku4.Location = New System.Drawing.Point(497, 216)
        Me.txtTokiSonkinKeirigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku4.Name = "txtTokiSonkinKeirigaku4"
        Me.txtTokiSonkinKeirigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku4.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku4.TabIndex = 37
        Me.txtTokiSonkinKeirigaku4.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku4.Value = Nothing
        '
        'txtTokiSonkinKeirigaku3
        '
        Me.txtTokiSonkinKeirigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku3.Location = New System.Drawing.Point(386, 216)
        Me.txtTokiSonkinKeirigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku3.Name = "txtTokiSonkinKeirigaku3"
        Me.txtTokiSonkinKeirigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku3.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku3.TabIndex = 26
        Me.txtTokiSonkinKeirigaku3.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku3.Value = Nothing
        '
        'txtTokiSonkinKeirigaku2
        '
        Me.txtTokiSonkinKeirigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku2.Location = New System.Drawing.Point(275, 216)
        Me.txtTokiSonkinKeirigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku2.Name = "txtTokiSonkinKeirigaku2"
        Me.txtTokiSonkinKeirigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku2.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku2.TabIndex = 15
        Me.txtTokiSonkinKeirigaku2.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku2.Value = Nothing
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine1.TabIndex = 1177
        Me.JalnorexLine1.TabStop = False
        '
        'lblKurinobeShohizegaku1
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKurinobeShohizegaku1.Appearance = appearance1
        Me.lblKurinobeShohizegaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeShohizegaku1.JustifyFull = True
        Me.lblKurinobeShohizegaku1.Location = New System.Drawing.Point(9, 39)
        Me.lblKurinobeShohizegaku1.Name = "lblKurinobeShohizegaku1"
        Me.lblKurinobeShohizegaku1.Size = New System.Drawing.Size(128, 16)
        Me.lblKurinobeShohizegaku1.TabIndex = 438
        Me.lblKurinobeShohizegaku1.Text = "繰延消費税額等"
        '
        'txtTokiSonkinKeirigaku1
        '
        Me.txtTokiSonkinKeirigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSonkinKeirigaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiSonkinKeirigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSonkinKeirigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSonkinKeirigaku1.Location = New System.Drawing.Point(164, 216)
        Me.txtTokiSonkinKeirigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSonkinKeirigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSonkinKeirigaku1.Name = "txtTokiSonkinKeirigaku1"
        Me.txtTokiSonkinKeirigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSonkinKeirigaku1.Size = New System.Drawing.Size(104, 21)
        Me.txtTokiSonkinKeirigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSonkinKeirigaku1.TabIndex = 4
        Me.txtTokiSonkinKeirigaku1.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiSonkinKeirigaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiSonkinKeirigaku1.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 256)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine12.TabIndex = 432
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(271, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine19.TabIndex = 110
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 192)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine8.TabIndex = 80
        Me.JalnorexLine8.TabStop = False
        '
        'lblNo1
        '
        appearance45.TextHAlignAsString = "Center"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblNo1.Appearance = appearance45
        Me.lblNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.Location = New System.Drawing.Point(144, 0)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(18, 112)
        Me.lblNo1.TabIndex = 66
        Me.lblNo1.Text = "1"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(0, 112)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(826, 1)
        Me.JalnorexLine20.TabIndex = 63
        Me.JalnorexLine20.TabStop = False
        '
        'lblNo2
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblNo2.Appearance = appearance2
        Me.lblNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo2.Location = New System.Drawing.Point(144, 118)
        Me.lblNo2.Name = "lblNo2"
        Me.lblNo2.Size = New System.Drawing.Size(18, 74)
        Me.lblNo2.TabIndex = 82
        Me.lblNo2.Text = "2"
        '
        'lblNo10
        '
        appearance60.TextHAlignAsString = "Center"
        appearance60.TextVAlignAsString = "Middle"
        Me.lblNo10.Appearance = appearance60
        Me.lblNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo10.Location = New System.Drawing.Point(257, 768)
        Me.lblNo10.Name = "lblNo10"
        Me.lblNo10.Size = New System.Drawing.Size(24, 64)
        Me.lblNo10.TabIndex = 1446
        Me.lblNo10.Text = "10"
        '
        'lblNo9
        '
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblNo9.Appearance = appearance61
        Me.lblNo9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.Location = New System.Drawing.Point(257, 704)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(24, 64)
        Me.lblNo9.TabIndex = 1445
        Me.lblNo9.Text = "9"
        '
        'lblNo8
        '
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblNo8.Appearance = appearance50
        Me.lblNo8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.Location = New System.Drawing.Point(144, 512)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(18, 64)
        Me.lblNo8.TabIndex = 1444
        Me.lblNo8.Text = "8"
        '
        'lblNo7
        '
        appearance55.TextHAlignAsString = "Center"
        appearance55.TextVAlignAsString = "Middle"
        Me.lblNo7.Appearance = appearance55
        Me.lblNo7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.Location = New System.Drawing.Point(144, 448)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(18, 64)
        Me.lblNo7.TabIndex = 1443
        Me.lblNo7.Text = "7"
        '
        'lblNo6
        '
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblNo6.Appearance = appearance56
        Me.lblNo6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.Location = New System.Drawing.Point(144, 384)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(18, 64)
        Me.lblNo6.TabIndex = 1442
        Me.lblNo6.Text = "6"
        '
        'lblNo5
        '
        appearance54.TextHAlignAsString = "Center"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblNo5.Appearance = appearance54
        Me.lblNo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.Location = New System.Drawing.Point(144, 320)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(18, 64)
        Me.lblNo5.TabIndex = 435
        Me.lblNo5.Text = "5"
        '
        'lblNo4
        '
        appearance65.TextHAlignAsString = "Center"
        appearance65.TextVAlignAsString = "Middle"
        Me.lblNo4.Appearance = appearance65
        Me.lblNo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo4.Location = New System.Drawing.Point(144, 256)
        Me.lblNo4.Name = "lblNo4"
        Me.lblNo4.Size = New System.Drawing.Size(18, 64)
        Me.lblNo4.TabIndex = 117
        Me.lblNo4.Text = "4"
        '
        'lblNo3
        '
        appearance30.TextHAlignAsString = "Center"
        appearance30.TextVAlignAsString = "Middle"
        Me.lblNo3.Appearance = appearance30
        Me.lblNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo3.Location = New System.Drawing.Point(144, 192)
        Me.lblNo3.Name = "lblNo3"
        Me.lblNo3.Size = New System.Drawing.Size(18, 64)
        Me.lblNo3.TabIndex = 109
        Me.lblNo3.Text = "3"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance89.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance89
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 104
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 84
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'TaxLossCarryoverForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlShisanSonkinSanyu)
        Me.Controls.Add(Me.lblTitle1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB16x10"
        Me.ReportClassName = New String() {"HtsB16x10Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle1, 0)
        Me.Controls.SetChildIndex(Me.pnlShisanSonkinSanyu, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.pnlShisanSonkinSanyu.ResumeLayout(False)
        CType(Me.txtDojyoSpecialKazeishireKojoTaishogai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiUriageWariai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKurikoshiShohizeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojyo20perMimanKojoTaishogai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojyoTanaoroshiKojoTaishogai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojyo80perIjyoKojoTaishogai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyugaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojyoShisanKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDojyoShohizeiKojoTaishogai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiShireZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKazeiHyojyunShohiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZenkiSonkinSanyuGaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuFusokugaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinSanyuGendogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurinobeShohizegaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaYokukiKurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaNinyogaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSonkinChokaZenkiKurikoshigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiSonkinSanyuChokagaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiSonkinKeirigaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
