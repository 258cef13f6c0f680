Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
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
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()


        '
        'txtRuisekiEkikinSanyuGau2
        '
        Me.txtRuisekiEkikinSanyuGau2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiEkikinSanyuGau2.TabIndex = 2319
        Me.txtRuisekiEkikinSanyuGau2.TabStop = False
        Me.txtRuisekiEkikinSanyuGau2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRuisekiEkikinSanyuGau2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRuisekiEkikinSanyuGau2.Value = Nothing
        '
        'txtRuisekiSonkinSanyuGau2
        '
        Me.txtRuisekiSonkinSanyuGau2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRuisekiSonkinSanyuGau2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRuisekiSonkinSanyuGau2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRuisekiSonkinSanyuGau2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRuisekiSonkinSanyuGau2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRuisekiSonkinSanyuGau2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiSonkinSanyuGau2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtRuisekiSonkinSanyuGau2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRuisekiSonkinSanyuGau2.Location = New System.Drawing.Point(274, 1018)
        Me.txtRuisekiSonkinSanyuGau2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRuisekiSonkinSanyuGau2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRuisekiSonkinSanyuGau2.Name = "txtRuisekiSonkinSanyuGau2"
        Me.txtRuisekiSonkinSanyuGau2.ReadOnly = True
        Me.txtRuisekiSonkinSanyuGau2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRuisekiSonkinSanyuGau2.Size = New System.Drawing.Size(109, 21)
        Me.txtRuisekiSonkinSanyuGau2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtRuisekiSonkinSanyuGau2.TabIndex = 2318
        Me.txtRuisekiSonkinSanyuGau2.TabStop = False
        Me.txtRuisekiSonkinSanyuGau2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtRuisekiSonkinSanyuGau2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRuisekiSonkinSanyuGau2.Value = Nothing
        '
        'txtJikaHyokasonGaku
        '
        Me.txtJikaHyokasonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJikaHyokasonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtJikaHyokasonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJikaHyokasonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJikaHyokasonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJikaHyokasonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJikaHyokasonGaku.Location = New System.Drawing.Point(274, 694)
        Me.txtJikaHyokasonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJikaHyokasonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJikaHyokasonGaku.Name = "txtJikaHyokasonGaku"
        Me.txtJikaHyokasonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJikaHyokasonGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtJikaHyokasonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtJikaHyokasonGaku.TabIndex = 12
        Me.txtJikaHyokasonGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJikaHyokasonGaku.Value = Nothing
        '
        'OwnValuationGainAmount
        '
        Me.OwnValuationGainAmount.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.OwnValuationGainAmount.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.OwnValuationGainAmount.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.OwnValuationGainAmount.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.OwnValuationGainAmount.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OwnValuationGainAmount.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.OwnValuationGainAmount.Location = New System.Drawing.Point(274, 748)
        Me.OwnValuationGainAmount.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.OwnValuationGainAmount.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.OwnValuationGainAmount.Name = "txtJikaHyokaekiGaku"
        Me.OwnValuationGainAmount.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.OwnValuationGainAmount.Size = New System.Drawing.Size(109, 21)
        Me.OwnValuationGainAmount.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.OwnValuationGainAmount.TabIndex = 13
        Me.OwnValuationGainAmount.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.OwnValuationGainAmount.Value = Nothing
        '
        'txtShushiChokaGaku
        '
        Me.txtShushiChokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShushiChokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShushiChokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShushiChokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShushiChokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShushiChokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShushiChokaGaku.Location = New System.Drawing.Point(274, 642)
        Me.txtShushiChokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShushiChokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShushiChokaGaku.Name = "txtShushiChokaGaku"
        Me.txtShushiChokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShushiChokaGaku.Size = New System.Drawing.Size(109, 21)
        Me.txtShushiChokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShushiChokaGaku.TabIndex = 11
        Me.txtShushiChokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShushiChokaGaku.Value = Nothing
        '
        'txtShutokuZaisanZanGaku2
        '
        Me.txtShutokuZaisanZanGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShutokuZaisanZanGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShutokuZaisanZanGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuZaisanZanGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuZaisanZanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuZaisanZanGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuZaisanZanGaku2.Location = New System.Drawing.Point(274, 588)
        Me.txtShutokuZaisanZanGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuZaisanZanGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuZaisanZanGaku2.Name = "txtShutokuZaisanZanGaku2"
        Me.txtShutokuZaisanZanGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShutokuZaisanZanGaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtShutokuZaisanZanGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuZaisanZanGaku2.TabIndex = 10
        Me.txtShutokuZaisanZanGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShutokuZaisanZanGaku2.Value = Nothing
        '
        'txtBokaShisanGaku2
        '
        Me.txtBokaShisanGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaShisanGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBokaShisanGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtBokaShisanGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaShisanGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaShisanGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaShisanGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtBokaShisanGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaShisanGaku2.Location = New System.Drawing.Point(274, 532)
        Me.txtBokaShisanGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBokaShisanGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBokaShisanGaku2.Name = "txtBokaShisanGaku2"
        Me.txtBokaShisanGaku2.ReadOnly = True
        Me.txtBokaShisanGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtBokaShisanGaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtBokaShisanGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaShisanGaku2.TabIndex = 2313
        Me.txtBokaShisanGaku2.TabStop = False
        Me.txtBokaShisanGaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtBokaShisanGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBokaShisanGaku2.Value = Nothing
        '
        'txtFusaiChoboKagaku2
        '
        Me.txtFusaiChoboKagaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusaiChoboKagaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtFusaiChoboKagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusaiChoboKagaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFusaiChoboKagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusaiChoboKagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusaiChoboKagaku2.Location = New System.Drawing.Point(274, 426)
        Me.txtFusaiChoboKagaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusaiChoboKagaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusaiChoboKagaku2.Name = "txtFusaiChoboKagaku2"
        Me.txtFusaiChoboKagaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFusaiChoboKagaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtFusaiChoboKagaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtFusaiChoboKagaku2.TabIndex = 8
        Me.txtFusaiChoboKagaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtFusaiChoboKagaku2.Value = Nothing
        '
        'txtRiekiTsumitateGaku2
        '
        Me.txtRiekiTsumitateGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRiekiTsumitateGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtRiekiTsumitateGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTsumitateGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtRiekiTsumitateGaku2.Location = New System.Drawing.Point(274, 478)
        Me.txtRiekiTsumitateGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRiekiTsumitateGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRiekiTsumitateGaku2.Name = "txtRiekiTsumitateGaku2"
        Me.txtRiekiTsumitateGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateGaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtRiekiTsumitateGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateGaku2.TabIndex = 9
        Me.txtRiekiTsumitateGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRiekiTsumitateGaku2.Value = Nothing
        '
        'txtShisanChoboKagaku2
        '
        Me.txtShisanChoboKagaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanChoboKagaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShisanChoboKagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShisanChoboKagaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanChoboKagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanChoboKagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShisanChoboKagaku2.Location = New System.Drawing.Point(274, 372)
        Me.txtShisanChoboKagaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShisanChoboKagaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShisanChoboKagaku2.Name = "txtShisanChoboKagaku2"
        Me.txtShisanChoboKagaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShisanChoboKagaku2.Size = New System.Drawing.Size(109, 21)
        Me.txtShisanChoboKagaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanChoboKagaku2.TabIndex = 7
        Me.txtShisanChoboKagaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanChoboKagaku2.Value = Nothing
        '
        'txtIkoDate2
        '
        Me.txtIkoDate2.ButtonWidth = 14
        Me.txtIkoDate2.Day = 0
        Me.txtIkoDate2.DefaultValue = New Date(CType(0, Long))
        Me.txtIkoDate2.Era = "令和"
        Me.txtIkoDate2.EraNumber = 5
        Me.txtIkoDate2.EraRangeDate = New Date(CType(0, Long))
        Me.txtIkoDate2.EraSetting = True
        Me.txtIkoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIkoDate2.Location = New System.Drawing.Point(262, 318)
        Me.txtIkoDate2.Month = 0
        Me.txtIkoDate2.Name = "txtIkoDate2"
        Me.txtIkoDate2.Size = New System.Drawing.Size(138, 24)
        Me.txtIkoDate2.TabIndex = 6
        Me.txtIkoDate2.Value = New Date(CType(0, Long))
        Me.txtIkoDate2.Year = 0
        '
        'lblSashiki_1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblSashiki_1.Appearance = Appearance28
        Me.lblSashiki_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashiki_1.JustifyFull = True
        Me.lblSashiki_1.Location = New System.Drawing.Point(470, 828)
        Me.lblSashiki_1.Name = "lblSashiki_1"
        Me.lblSashiki_1.Size = New System.Drawing.Size(136, 16)
        Me.lblSashiki_1.TabIndex = 2308
        Me.lblSashiki_1.Text = "差引"
        '
        'lblJisshiJigyoShunyuGaku_2
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblJisshiJigyoShunyuGaku_2.Appearance = Appearance29
        Me.lblJisshiJigyoShunyuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJisshiJigyoShunyuGaku_2.JustifyFull = True
        Me.lblJisshiJigyoShunyuGaku_2.Location = New System.Drawing.Point(484, 798)
        Me.lblJisshiJigyoShunyuGaku_2.Name = "lblJisshiJigyoShunyuGaku_2"
        Me.lblJisshiJigyoShunyuGaku_2.Size = New System.Drawing.Size(104, 14)
        Me.lblJisshiJigyoShunyuGaku_2.TabIndex = 2307
        Me.lblJisshiJigyoShunyuGaku_2.Text = "(28)－(29)＋(30)"
        '
        'lblKimatsuZaisanzangaku_3
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKimatsuZaisanzangaku_3.Appearance = Appearance30
        Me.lblKimatsuZaisanzangaku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuZaisanzangaku_3.Location = New System.Drawing.Point(470, 1040)
        Me.lblKimatsuZaisanzangaku_3.Name = "lblKimatsuZaisanzangaku_3"
        Me.lblKimatsuZaisanzangaku_3.Size = New System.Drawing.Size(136, 14)
        Me.lblKimatsuZaisanzangaku_3.TabIndex = 2305
        Me.lblKimatsuZaisanzangaku_3.Text = "(マイナスの場合は０)"
        '
        'lblKimatsuZaisanzangaku_2
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblKimatsuZaisanzangaku_2.Appearance = Appearance31
        Me.lblKimatsuZaisanzangaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuZaisanzangaku_2.JustifyFull = True
        Me.lblKimatsuZaisanzangaku_2.Location = New System.Drawing.Point(492, 1024)
        Me.lblKimatsuZaisanzangaku_2.Name = "lblKimatsuZaisanzangaku_2"
        Me.lblKimatsuZaisanzangaku_2.Size = New System.Drawing.Size(88, 14)
        Me.lblKimatsuZaisanzangaku_2.TabIndex = 2304
        Me.lblKimatsuZaisanzangaku_2.Text = "(23)－(24)＋(28)"
        '
        'lblTokiEkikinFusannyuGaku_3
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinFusannyuGaku_3.Appearance = Appearance32
        Me.lblTokiEkikinFusannyuGaku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinFusannyuGaku_3.Location = New System.Drawing.Point(470, 978)
        Me.lblTokiEkikinFusannyuGaku_3.Name = "lblTokiEkikinFusannyuGaku_3"
        Me.lblTokiEkikinFusannyuGaku_3.Size = New System.Drawing.Size(136, 14)
        Me.lblTokiEkikinFusannyuGaku_3.TabIndex = 2303
        Me.lblTokiEkikinFusannyuGaku_3.Text = "(マイナスの場合は０)"
        '
        'lblTokiEkikinFusannyuGaku_2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblTokiEkikinFusannyuGaku_2.Appearance = Appearance33
        Me.lblTokiEkikinFusannyuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiEkikinFusannyuGaku_2.JustifyFull = True
        Me.lblTokiEkikinFusannyuGaku_2.Location = New System.Drawing.Point(506, 962)
        Me.lblTokiEkikinFusannyuGaku_2.Name = "lblTokiEkikinFusannyuGaku_2"
        Me.lblTokiEkikinFusannyuGaku_2.Size = New System.Drawing.Size(68, 14)
        Me.lblTokiEkikinFusannyuGaku_2.TabIndex = 2302
        Me.lblTokiEkikinFusannyuGaku_2.Text = "(31)－(27)"
        '
        'lblSashiki_3
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblSashiki_3.Appearance = Appearance34
        Me.lblSashiki_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashiki_3.Location = New System.Drawing.Point(470, 862)
        Me.lblSashiki_3.Name = "lblSashiki_3"
        Me.lblSashiki_3.Size = New System.Drawing.Size(136, 14)
        Me.lblSashiki_3.TabIndex = 2301
        Me.lblSashiki_3.Text = "(マイナスの場合は０)"
        '
        'lblSashiki_2
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblSashiki_2.Appearance = Appearance35
        Me.lblSashiki_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashiki_2.JustifyFull = True
        Me.lblSashiki_2.Location = New System.Drawing.Point(506, 846)
        Me.lblSashiki_2.Name = "lblSashiki_2"
        Me.lblSashiki_2.Size = New System.Drawing.Size(68, 14)
        Me.lblSashiki_2.TabIndex = 2300
        Me.lblSashiki_2.Text = "(27)－(31)"
        '
        'lblTokiSonkiFusannyuGaku_2
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblTokiSonkiFusannyuGaku_2.Appearance = Appearance36
        Me.lblTokiSonkiFusannyuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkiFusannyuGaku_2.JustifyFull = True
        Me.lblTokiSonkiFusannyuGaku_2.Location = New System.Drawing.Point(454, 916)
        Me.lblTokiSonkiFusannyuGaku_2.Name = "lblTokiSonkiFusannyuGaku_2"
        Me.lblTokiSonkiFusannyuGaku_2.Size = New System.Drawing.Size(158, 14)
        Me.lblTokiSonkiFusannyuGaku_2.TabIndex = 2299
        Me.lblTokiSonkiFusannyuGaku_2.Text = "((23)と(32)のうち少ない金額)"
        '
        'lblTokiKasanGaku_2
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblTokiKasanGaku_2.Appearance = Appearance37
        Me.lblTokiKasanGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKasanGaku_2.JustifyFull = True
        Me.lblTokiKasanGaku_2.Location = New System.Drawing.Point(442, 738)
        Me.lblTokiKasanGaku_2.Name = "lblTokiKasanGaku_2"
        Me.lblTokiKasanGaku_2.Size = New System.Drawing.Size(190, 21)
        Me.lblTokiKasanGaku_2.TabIndex = 2297
        Me.lblTokiKasanGaku_2.Text = "実施事業収入の額のうち当期加算額"
        '
        'lblTokiMokutekiShishutsuGaku_2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTokiMokutekiShishutsuGaku_2.Appearance = Appearance38
        Me.lblTokiMokutekiShishutsuGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiMokutekiShishutsuGaku_2.JustifyFull = True
        Me.lblTokiMokutekiShishutsuGaku_2.Location = New System.Drawing.Point(490, 568)
        Me.lblTokiMokutekiShishutsuGaku_2.Name = "lblTokiMokutekiShishutsuGaku_2"
        Me.lblTokiMokutekiShishutsuGaku_2.Size = New System.Drawing.Size(88, 21)
        Me.lblTokiMokutekiShishutsuGaku_2.TabIndex = 2296
        Me.lblTokiMokutekiShishutsuGaku_2.Text = "(24)－(25)＋(26)"
        '
        'lblTokiYoninGaku_2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblTokiYoninGaku_2.Appearance = Appearance39
        Me.lblTokiYoninGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiYoninGaku_2.JustifyFull = True
        Me.lblTokiYoninGaku_2.Location = New System.Drawing.Point(442, 506)
        Me.lblTokiYoninGaku_2.Name = "lblTokiYoninGaku_2"
        Me.lblTokiYoninGaku_2.Size = New System.Drawing.Size(190, 21)
        Me.lblTokiYoninGaku_2.TabIndex = 2295
        Me.lblTokiYoninGaku_2.Text = "公益目的支出の額のうち当期認容額"
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.縦
        Me.JalnorexLine123.Location = New System.Drawing.Point(436, 300)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine123.TabIndex = 2294
        Me.JalnorexLine123.TabStop = False
        '
        'lblToshoZaisanzangaku_1
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblToshoZaisanzangaku_1.Appearance = Appearance40
        Me.lblToshoZaisanzangaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToshoZaisanzangaku_1.JustifyFull = True
        Me.lblToshoZaisanzangaku_1.Location = New System.Drawing.Point(438, 308)
        Me.lblToshoZaisanzangaku_1.Name = "lblToshoZaisanzangaku_1"
        Me.lblToshoZaisanzangaku_1.Size = New System.Drawing.Size(196, 16)
        Me.lblToshoZaisanzangaku_1.TabIndex = 2292
        Me.lblToshoZaisanzangaku_1.Text = "当初調整公益目的財産残額又は"
        '
        'LabelCurrentYearAssetBalance2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.LabelCurrentYearAssetBalance2.Appearance = Appearance41
        Me.LabelCurrentYearAssetBalance2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelCurrentYearAssetBalance2.JustifyFull = True
        Me.LabelCurrentYearAssetBalance2.Location = New System.Drawing.Point(438, 324)
        Me.LabelCurrentYearAssetBalance2.Name = "lblToshoZaisanzangaku_2"
        Me.LabelCurrentYearAssetBalance2.Size = New System.Drawing.Size(196, 16)
        Me.LabelCurrentYearAssetBalance2.TabIndex = 2291
        Me.LabelCurrentYearAssetBalance2.Text = "期首調整公益目的財産残額"
        '
        'JalnorexLine121
        '
        Me.JalnorexLine121.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横
        Me.JalnorexLine121.Location = New System.Drawing.Point(436, 880)
        Me.JalnorexLine121.Name = "JalnorexLine121"
        Me.JalnorexLine121.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine121.TabIndex = 2290
        Me.JalnorexLine121.TabStop = False
        '
        'JalnorexLine119
        '
        Me.JalnorexLine119.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横
        Me.JalnorexLine119.Location = New System.Drawing.Point(436, 936)
        Me.JalnorexLine119.Name = "JalnorexLine119"
        Me.JalnorexLine119.Size = New System.Drawing.Size(395, 1)
        Me.JalnorexLine119.TabIndex = 2289
        Me.JalnorexLine119.TabStop = False
        '
        'JalnorexLine117
        '
        Me.JalnorexLine117.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.横
        Me.JalnorexLine117.Location = New System.Drawing.Point(436, 360)
        Me.JalnorexLine117.Name = "JalnorexLine117"
        Me.JalnorexLine117.Size = New System.Drawing.Size(395, 1)
    End Sub

End Class
