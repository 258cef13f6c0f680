Partial Public Class frmHtsC06Sono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''InitializeComponent() メソッドの代替メソッド
    '''</summary>		
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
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
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtD1Shotokuwari400UnderKazeiGaku
        Me.txtD1Shotokuwari400UnderKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari400UnderKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari400UnderKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderKazeiGaku.TabIndex = 62
        Me.txtD1Shotokuwari400UnderKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari400UnderKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari400UnderKazeiGaku.Value = Nothing

        'txtD1Shotokuwari400UnderZeiGaku
        Me.txtD1Shotokuwari400UnderZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefault
        Me.txtD1Shotokuwari400UnderZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari400UnderZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari400UnderZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari400UnderZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiGaku.Location = New System.Drawing.Point(392, 439)
        Me.txtD1Shotokuwari400UnderZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari400UnderZeiGaku.Name = "txtD1Shotokuwari400UnderZeiGaku"
        Me.txtD1Shotokuwari400UnderZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari400UnderZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari400UnderZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari400UnderZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiGaku.TabIndex = 64
        Me.txtD1Shotokuwari400UnderZeiGaku.TabStop = False
        Me.txtD1Shotokuwari400UnderZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1Shotokuwari400UnderZeiGaku.Value = Nothing

        '
        'lblTekiyo
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance20
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(3, 379)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(176, 20)
        Me.lblTekiyo.TabIndex = 1717
        Me.lblTekiyo.Text = "　　摘要　　"
        '
        'lblKazeiHyojun
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance21
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(186, 379)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(116, 20)
        Me.lblKazeiHyojun.TabIndex = 1718
        Me.lblKazeiHyojun.Text = "　課税標準　"
        '
        'lblZeiritsu
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance22
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(302, 379)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(84, 20)
        Me.lblZeiritsu.TabIndex = 1719
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'lblZeigaku
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance23
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.Location = New System.Drawing.Point(388, 379)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(116, 20)
        Me.lblZeigaku.TabIndex = 1720
        Me.lblZeigaku.Text = "　税額　"
        '
        'lblPct28
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblPct28.Appearance = Appearance24
        Me.lblPct28.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct28.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct28.Location = New System.Drawing.Point(359, 440)
        Me.lblPct28.Name = "lblPct28"
        Me.lblPct28.Size = New System.Drawing.Size(28, 18)
        Me.lblPct28.TabIndex = 1722
        Me.lblPct28.Text = "/100"
        '
        'lblKazeiStandard
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKazeiStandard.Appearance = Appearance25
        Me.lblKazeiStandard.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiStandard.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiStandard.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandard.Location = New System.Drawing.Point(512, 379)
        Me.lblKazeiStandard.Name = "lblKazeiStandard"
        Me.lblKazeiStandard.Size = New System.Drawing.Size(168, 52)
        Me.lblKazeiStandard.TabIndex = 1728
        Me.lblKazeiStandard.Text = "(使途秘匿金税額等)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "法人税法の規定によって" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "計算した法人税額"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(52, 432)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(774, 1)
        Me.JalnorexLine41.TabIndex = 1729
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine43.Location = New System.Drawing.Point(299, 375)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 665)
        Me.JalnorexLine43.TabIndex = 1731
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine44.Location = New System.Drawing.Point(181, 376)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 664)
        Me.JalnorexLine44.TabIndex = 1732
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine45.Location = New System.Drawing.Point(157, 400)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine45.TabIndex = 1733
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine46.Location = New System.Drawing.Point(52, 400)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(1, 640)
        Me.JalnorexLine46.TabIndex = 1734
        Me.JalnorexLine46.TabStop = False
        '
        'txtD1ShotokuwariSogakuKazeiGaku
        '
        Me.txtD1ShotokuwariSogakuKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariSogakuKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariSogakuKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefault
        Me.txtD1ShotokuwariSogakuKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariSogakuKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariSogakuKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariSogakuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariSogakuKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariSogakuKazeiGaku.Location = New System.Drawing.Point(187, 406)
        Me.txtD1ShotokuwariSogakuKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariSogakuKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariSogakuKazeiGaku.Name = "txtD1ShotokuwariSogakuKazeiGaku"
        Me.txtD1ShotokuwariSogakuKazeiGaku.ReadOnly = True
        Me.txtD1ShotokuwariSogakuKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1ShotokuwariSogakuKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariSogakuKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariSogakuKazeiGaku.TabIndex = 61
        Me.txtD1ShotokuwariSogakuKazeiGaku.TabStop = False
        Me.txtD1ShotokuwariSogakuKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariSogakuKazeiGaku.Value = Nothing

        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(1, 400)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine47.TabIndex = 1736
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(708, 376)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 988)
        Me.JalnorexLine49.TabIndex = 1738
        Me.JalnorexLine49.TabStop = False
        '
        'txtKazeiStandardShitohitokuZeigaku
        '
        Me.txtKazeiStandardShitohitokuZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardShitohitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefault
        Me.txtKazeiStandardShitohitokuZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardShitohitokuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardShitohitokuZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardShitohitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardShitohitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardShitohitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardShitohitokuZeigaku.Location = New System.Drawing.Point(712, 382)
        Me.txtKazeiStandardShitohitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardShitohitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardShitohitokuZeigaku.Name = "txtKazeiStandardShitohitokuZeigaku"
        Me.txtKazeiStandardShitohitokuZeigaku.ReadOnly = True
        Me.txtKazeiStandardShitohitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardShitohitokuZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardShitohitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardShitohitokuZeigaku.TabIndex = 22
        Me.txtKazeiStandardShitohitokuZeigaku.TabStop = False
        Me.txtKazeiStandardShitohitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardShitohitokuZeigaku.Value = Nothing

        'txtKazeiStandardZeigaku
        Me.txtKazeiStandardZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiStandardZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.NullOrDefault
        Me.txtKazeiStandardZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiStandardZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiStandardZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiStandardZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiStandardZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiStandardZeigaku.Location = New System.Drawing.Point(712, 407)
        Me.txtKazeiStandardZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiStandardZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiStandardZeigaku.Name = "txtKazeiStandardZeigaku"
        Me.txtKazeiStandardZeigaku.ReadOnly = True
        Me.txtKazeiStandardZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiStandardZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKazeiStandardZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightEdge, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiStandardZeigaku.TabIndex = 23
        Me.txtKazeiStandardZeigaku.TabStop = False
        Me.txtKazeiStandardZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiStandardZeigaku.Value = Nothing

        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine51.Location = New System.Drawing.Point(52, 464)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(772, 1)
        Me.JalnorexLine51.TabIndex = 1745
        Me.JalnorexLine51.TabStop = False
        '
        'lblKingaku37
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblKingaku37.Appearance = Appearance26
        Me.lblKingaku37.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku37.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku37.JustifyFull = True
        Me.lblKingaku37.Location = New System.Drawing.Point(55, 723)
        Me.lblKingaku37.Name = "lblKingaku37"
        Me.lblKingaku37.Size = New System.Drawing.Size(101, 26)
        Me.lblKingaku37.TabIndex = 1759
        Me.lblKingaku37.Text = "収入金額総額"
        '
        'lblKingaku38
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKingaku38.Appearance = Appearance27
        Me.lblKingaku38.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku38.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku38.JustifyFull = True
        Me.lblKingaku38.Location = New System.Drawing.Point(55, 756)
        Me.lblKingaku38.Name = "lblKingaku38"
        Me.lblKingaku38.Size = New System.Drawing.Size(101, 26)
        Me.lblKingaku38.TabIndex = 1760
        Me.lblKingaku38.Text = "収入金額"
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine59.Location = New System.Drawing.Point(52, 752)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(772, 1)
        Me.JalnorexLine59.TabIndex = 1764
        Me.JalnorexLine59.TabStop = False
        '
        'lblD2Shunyuwari
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblD2Shunyuwari.Appearance = Appearance28
        Me.lblD2Shunyuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD2Shunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD2Shunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD2Shunyuwari.Location = New System.Drawing.Point(38, 725)
        Me.lblD2Shunyuwari.Name = "lblD2Shunyuwari"
        Me.lblD2Shunyuwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD2Shunyuwari.TabIndex = 1769
        Me.lblD2Shunyuwari.Text = "収入割"
        '
        'lblNo36
        '
        Me.lblNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo36.IsEllipse = True
        Me.lblNo36.Location = New System.Drawing.Point(159, 695)
        Me.lblNo36.Name = "lblNo36"
        Me.lblNo36.Size = New System.Drawing.Size(20, 20)
        Me.lblNo36.TabIndex = 1778
        Me.lblNo36.TabStop = False
        Me.lblNo36.Text = "37"
        Me.lblNo36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo37
        '
        Me.lblNo37.Enabled = False
        Me.lblNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo37.IsEllipse = True
        Me.lblNo37.Location = New System.Drawing.Point(159, 726)
        Me.lblNo37.Name = "lblNo37"
        Me.lblNo37.Size = New System.Drawing.Size(20, 20)
        Me.lblNo37.TabIndex = 1779
        Me.lblNo37.TabStop = False
        Me.lblNo37.Text = "38"
        Me.lblNo37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPct29
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblPct29.Appearance = Appearance29
        Me.lblPct29.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct29.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct29.Location = New System.Drawing.Point(359, 472)
        Me.lblPct29.Name = "lblPct29"
        Me.lblPct29.Size = New System.Drawing.Size(28, 18)
        Me.lblPct29.TabIndex = 1780
        Me.lblPct29.Text = "/100"
        '
        'lblPct30
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblPct30.Appearance = Appearance30
        Me.lblPct30.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct30.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct30.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct30.Location = New System.Drawing.Point(359, 504)
        Me.lblPct30.Name = "lblPct30"
        Me.lblPct30.Size = New System.Drawing.Size(28, 18)
        Me.lblPct30.TabIndex = 1781
        Me.lblPct30.Text = "/100"
        '
        'lblPct32
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblPct32.Appearance = Appearance31
        Me.lblPct32.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct32.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct32.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct32.Location = New System.Drawing.Point(359, 568)
        Me.lblPct32.Name = "lblPct32"
        Me.lblPct32.Size = New System.Drawing.Size(28, 18)
        Me.lblPct32.TabIndex = 1782
        Me.lblPct32.Text = "/100"
        '
        'lblKazeiStandardKampuKojoGaku
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblKazeiStandardKampuKojoGaku.Appearance = Appearance32
        Me.lblKazeiStandardKampuKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiStandardKampuKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiStandardKampuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiStandardKampuKojoGaku.Location = New System.Drawing.Point(512, 469)
        Me.lblKazeiStandardKampuKojoGaku.Name = "lblKazeiStandardKampuKojoGaku"
        Me.lblKazeiStandardKampuKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKazeiStandardKampuKojoGaku.TabIndex = 1799
        Me.lblKazeiStandardKampuKojoGaku.Text = "還付法人税額等の控除額"
        '
        'lblKingaku04
        '
        Appearance33.BackColorDisabled = System.Drawing.Color.Transparent
        Appearance33.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblKingaku04.Appearance = Appearance33
        Me.lblKingaku04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku04.Location = New System.Drawing.Point(512, 501)
        Me.lblKingaku04.Name = "lblKingaku04"
        Me.lblKingaku04.Size = New System.Drawing.Size(164, 26)
        Me.lblKingaku04.TabIndex = 1800
        Me.lblKingaku04.Text = "退職年金等積立金に係る法人税額"
        '
        'lblKazeiHojinZei
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblKazeiHojinZei.Appearance = Appearance34
        Me.lblKazeiHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKazeiHojinZei.Location = New System.Drawing.Point(512, 531)
        Me.lblKazeiHojinZei.Name = "lblKazeiHojinZei"
        Me.lblKazeiHojinZei.Size = New System.Drawing.Size(164, 18)
        Me.lblKazeiHojinZei.TabIndex = 1801
        Me.lblKazeiHojinZei.Text = "課税標準となる法人税額"
        '
        'lblBunkatsuKazeiGaku
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblBunkatsuKazeiGaku.Appearance = Appearance35
        Me.lblBunkatsuKazeiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBunkatsuKazeiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBunkatsuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBunkatsuKazeiGaku.Location = New System.Drawing.Point(512, 563)
        Me.lblBunkatsuKazeiGaku.Name = "lblBunkatsuKazeiGaku"
        Me.lblBunkatsuKazeiGaku.Size = New System.Drawing.Size(164, 30)
        Me.lblBunkatsuKazeiGaku.TabIndex = 1802
        Me.lblBunkatsuKazeiGaku.Text = "2以上の道府県に事務所又は事業所を有する法人における課税標準となる法人税額"
        '
        'lblHojinZeiwari
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblHojinZeiwari.Appearance = Appearance36
        Me.lblHojinZeiwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeiwari.Location = New System.Drawing.Point(512, 596)
        Me.lblHojinZeiwari.Name = "lblHojinZeiwari"
        Me.lblHojinZeiwari.Size = New System.Drawing.Size(56, 10)
        Me.lblHojinZeiwari.TabIndex = 1803
        Me.lblHojinZeiwari.Text = "法人税割額"
        '
        'lblForeignHojinKojoGaku
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblForeignHojinKojoGaku.Appearance = Appearance37
        Me.lblForeignHojinKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignHojinKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignHojinKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignHojinKojoGaku.Location = New System.Drawing.Point(512, 724)
        Me.lblForeignHojinKojoGaku.Name = "lblForeignHojinKojoGaku"
        Me.lblForeignHojinKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblForeignHojinKojoGaku.TabIndex = 1804
        Me.lblForeignHojinKojoGaku.Text = "外国の法人税等の額の控除額"
        '
        'lblKasoKeiriHojinZeiwariKojoGaku
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Appearance = Appearance38
        Me.lblKasoKeiriHojinZeiwariKojoGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoKeiriHojinZeiwariKojoGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Location = New System.Drawing.Point(512, 756)
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Name = "lblKasoKeiriHojinZeiwariKojoGaku"
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Size = New System.Drawing.Size(164, 26)
        Me.lblKasoKeiriHojinZeiwariKojoGaku.TabIndex = 1805
        Me.lblKasoKeiriHojinZeiwariKojoGaku.Text = "仮装経理に基づく法人税割額の控除額"
        '
        'lblSashihikiHojinZeiwariGaku
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeiwariGaku.Appearance = Appearance39
        Me.lblSashihikiHojinZeiwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiHojinZeiwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiHojinZeiwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeiwariGaku.Location = New System.Drawing.Point(512, 788)
        Me.lblSashihikiHojinZeiwariGaku.Name = "lblSashihikiHojinZeiwariGaku"
        Me.lblSashihikiHojinZeiwariGaku.Size = New System.Drawing.Size(168, 26)
        Me.lblSashihikiHojinZeiwariGaku.TabIndex = 1807
        Me.lblSashihikiHojinZeiwariGaku.Text = "差引法人税割額" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　⑦－⑧＋⑨－⑩－⑪－⑫"
        '
        'lblHojinZeiwariCalc
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblHojinZeiwariCalc.Appearance = Appearance40
        Me.lblHojinZeiwariCalc.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinZeiwariCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHojinZeiwariCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
