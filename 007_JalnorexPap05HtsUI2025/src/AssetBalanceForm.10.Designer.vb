Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Infragistics.Win
Imports GrapeCity.Win.Input

Partial Public Class frmHtsB14x09
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance77 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtShutokuZaisanZanGaku1
        '
        Me.txtShutokuZaisanZanGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuZaisanZanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShutokuZaisanZanGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShutokuZaisanZanGaku1.Location = New System.Drawing.Point(694, 114)
        Me.txtShutokuZaisanZanGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShutokuZaisanZanGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShutokuZaisanZanGaku1.Name = "txtShutokuZaisanZanGaku1"
        Me.txtShutokuZaisanZanGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShutokuZaisanZanGaku1.Size = New System.Drawing.Size(109, 21)
        Me.txtShutokuZaisanZanGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShutokuZaisanZanGaku1.TabIndex = 5
        Me.txtShutokuZaisanZanGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShutokuZaisanZanGaku1.Value = Nothing
        '
        'txtShisanChoboKagaku1
        '
        Me.txtShisanChoboKagaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShisanChoboKagaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShisanChoboKagaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShisanChoboKagaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanChoboKagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShisanChoboKagaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShisanChoboKagaku1.Location = New System.Drawing.Point(274, 114)
        Me.txtShisanChoboKagaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShisanChoboKagaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShisanChoboKagaku1.Name = "txtShisanChoboKagaku1"
        Me.txtShisanChoboKagaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShisanChoboKagaku1.Size = New System.Drawing.Size(109, 21)
        Me.txtShisanChoboKagaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShisanChoboKagaku1.TabIndex = 2
        Me.txtShisanChoboKagaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShisanChoboKagaku1.Value = Nothing
        '
        'lblShisanChoboKagaku1
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblShisanChoboKagaku1.Appearance = Appearance61
        Me.lblShisanChoboKagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShisanChoboKagaku1.JustifyFull = true
        Me.lblShisanChoboKagaku1.Location = New System.Drawing.Point(12, 112)
        Me.lblShisanChoboKagaku1.Name = "lblShisanChoboKagaku1"
        Me.lblShisanChoboKagaku1.Size = New System.Drawing.Size(198, 21)
        Me.lblShisanChoboKagaku1.TabIndex = 2179
        Me.lblShisanChoboKagaku1.Text = "資産の帳簿価額"
        '
        'lblRiekiTsumitateGaku1
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblRiekiTsumitateGaku1.Appearance = Appearance62
        Me.lblRiekiTsumitateGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateGaku1.JustifyFull = true
        Me.lblRiekiTsumitateGaku1.Location = New System.Drawing.Point(12, 220)
        Me.lblRiekiTsumitateGaku1.Name = "lblRiekiTsumitateGaku1"
        Me.lblRiekiTsumitateGaku1.Size = New System.Drawing.Size(198, 21)
        Me.lblRiekiTsumitateGaku1.TabIndex = 2178
        Me.lblRiekiTsumitateGaku1.Text = "利益積立金額"
        '
        'lblFusaiChoboKagaku1
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblFusaiChoboKagaku1.Appearance = Appearance63
        Me.lblFusaiChoboKagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiChoboKagaku1.JustifyFull = true
        Me.lblFusaiChoboKagaku1.Location = New System.Drawing.Point(12, 166)
        Me.lblFusaiChoboKagaku1.Name = "lblFusaiChoboKagaku1"
        Me.lblFusaiChoboKagaku1.Size = New System.Drawing.Size(198, 21)
        Me.lblFusaiChoboKagaku1.TabIndex = 2177
        Me.lblFusaiChoboKagaku1.Text = "負債の帳簿価額"
        '
        'LabelItemNumber8
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.LabelItemNumber8.Appearance = Appearance64
        Me.LabelItemNumber8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber8.Location = New System.Drawing.Point(638, 220)
        Me.LabelItemNumber8.Name = "lblNo8"
        Me.LabelItemNumber8.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber8.TabIndex = 2176
        Me.LabelItemNumber8.Text = "8"
        '
        'LabelItemNumber7
        '
        Appearance65.TextHAlignAsString = "Center"
        Appearance65.TextVAlignAsString = "Middle"
        Me.LabelItemNumber7.Appearance = Appearance65
        Me.LabelItemNumber7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber7.Location = New System.Drawing.Point(638, 166)
        Me.LabelItemNumber7.Name = "lblNo7"
        Me.LabelItemNumber7.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber7.TabIndex = 2175
        Me.LabelItemNumber7.Text = "7"
        '
        'LabelItemNumber6
        '
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.LabelItemNumber6.Appearance = Appearance66
        Me.LabelItemNumber6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber6.Location = New System.Drawing.Point(638, 112)
        Me.LabelItemNumber6.Name = "lblNo6"
        Me.LabelItemNumber6.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber6.TabIndex = 2174
        Me.LabelItemNumber6.Text = "6"
        '
        'LabelItemNumber5
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Middle"
        Me.LabelItemNumber5.Appearance = Appearance68
        Me.LabelItemNumber5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber5.Location = New System.Drawing.Point(638, 60)
        Me.LabelItemNumber5.Name = "lblNo5"
        Me.LabelItemNumber5.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber5.TabIndex = 2173
        Me.LabelItemNumber5.Text = "5"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(660, 42)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine16.TabIndex = 2172
        Me.JalnorexLine16.TabStop = false
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine15.Location = New System.Drawing.Point(220, 42)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine15.TabIndex = 2171
        Me.JalnorexLine15.TabStop = false
        '
        'txtIkoDate1
        '
        Me.txtIkoDate1.ButtonWidth = 14
        Me.txtIkoDate1.Day = 0
        Me.txtIkoDate1.DefaultValue = New Date(CType(0,Long))
        Me.txtIkoDate1.Era = "令和"
        Me.txtIkoDate1.EraNumber = 5
        Me.txtIkoDate1.EraRangeDate = New Date(CType(0,Long))
        Me.txtIkoDate1.EraSetting = true
        Me.txtIkoDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtIkoDate1.Location = New System.Drawing.Point(262, 59)
        Me.txtIkoDate1.Month = 0
        Me.txtIkoDate1.Name = "txtIkoDate1"
        Me.txtIkoDate1.Size = New System.Drawing.Size(138, 24)
        Me.txtIkoDate1.TabIndex = 1
        Me.txtIkoDate1.Value = New Date(CType(0,Long))
        Me.txtIkoDate1.Year = 0
        '
        'txtBokaShisanGaku1
        '
        Me.txtBokaShisanGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaShisanGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBokaShisanGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtBokaShisanGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBokaShisanGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaShisanGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaShisanGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!)
        Me.txtBokaShisanGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtBokaShisanGaku1.Location = New System.Drawing.Point(694, 62)
        Me.txtBokaShisanGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtBokaShisanGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtBokaShisanGaku1.Name = "txtBokaShisanGaku1"
        Me.txtBokaShisanGaku1.ReadOnly = true
        Me.txtBokaShisanGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBokaShisanGaku1.Size = New System.Drawing.Size(109, 21)
        Me.txtBokaShisanGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Outside, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBokaShisanGaku1.TabIndex = 2168
        Me.txtBokaShisanGaku1.TabStop = false
        Me.txtBokaShisanGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtBokaShisanGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBokaShisanGaku1.Value = Nothing
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine145.Location = New System.Drawing.Point(0, 1057)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine145.TabIndex = 2163
        Me.JalnorexLine145.TabStop = false
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine143.Location = New System.Drawing.Point(0, 948)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine143.TabIndex = 2160
        Me.JalnorexLine143.TabStop = false
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine142.Location = New System.Drawing.Point(20, 894)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine142.TabIndex = 2150
        Me.JalnorexLine142.TabStop = false
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine140.Location = New System.Drawing.Point(20, 840)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(396, 1)
        Me.JalnorexLine140.TabIndex = 2142
        Me.JalnorexLine140.TabStop = false
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine127.Location = New System.Drawing.Point(636, 300)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine127.TabIndex = 2093
        Me.JalnorexLine127.TabStop = false
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine128.Location = New System.Drawing.Point(40, 786)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine128.TabIndex = 2092
        Me.JalnorexLine128.TabStop = false
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine129.Location = New System.Drawing.Point(40, 732)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine129.TabIndex = 2091
        Me.JalnorexLine129.TabStop = false
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine130.Location = New System.Drawing.Point(40, 678)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine130.TabIndex = 2090
        Me.JalnorexLine130.TabStop = false
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine131.Location = New System.Drawing.Point(40, 624)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(376, 1)
        Me.JalnorexLine131.TabIndex = 2089
        Me.JalnorexLine131.TabStop = false
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine132.Location = New System.Drawing.Point(0, 570)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine132.TabIndex = 2088
        Me.JalnorexLine132.TabStop = false
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine134.Location = New System.Drawing.Point(416, 300)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine134.TabIndex = 2085
        Me.JalnorexLine134.TabStop = false
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine135.Location = New System.Drawing.Point(244, 300)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 758)
        Me.JalnorexLine135.TabIndex = 2084
        Me.JalnorexLine135.TabStop = false
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine136.Location = New System.Drawing.Point(0, 516)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine136.TabIndex = 2083
        Me.JalnorexLine136.TabStop = false
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine137.Location = New System.Drawing.Point(0, 462)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine137.TabIndex = 2082
        Me.JalnorexLine137.TabStop = false
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine118.Location = New System.Drawing.Point(0, 408)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine118.TabIndex = 2073
        Me.JalnorexLine118.TabStop = false
        '
        'lblTitle2
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance69
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.Location = New System.Drawing.Point(18, 270)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(776, 20)
        Me.lblTitle2.TabIndex = 2072
        Me.lblTitle2.Text = "Ⅱ　移行法人が普通法人に該当することとなった場合等の累積所得金額又は累積欠損金額の益金又は損金算入等に関する明細書"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 354)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(416, 1)
        Me.JalnorexLine32.TabIndex = 2059
        Me.JalnorexLine32.TabStop = false
        '
        'lblTitle10
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblTitle10.Appearance = Appearance70
        Me.lblTitle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle10.Location = New System.Drawing.Point(396, 100)
        Me.lblTitle10.Name = "lblTitle10"
        Me.lblTitle10.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle10.TabIndex = 2020
        Me.lblTitle10.Text = "円"
        '
        'LabelItemNumber4
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.LabelItemNumber4.Appearance = Appearance71
        Me.LabelItemNumber4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber4.Location = New System.Drawing.Point(222, 220)
        Me.LabelItemNumber4.Name = "lblNo4"
        Me.LabelItemNumber4.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber4.TabIndex = 2014
        Me.LabelItemNumber4.Text = "4"
        '
        'LabelItemNumber3
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.LabelItemNumber3.Appearance = Appearance72
        Me.LabelItemNumber3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber3.Location = New System.Drawing.Point(222, 166)
        Me.LabelItemNumber3.Name = "lblNo3"
        Me.LabelItemNumber3.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber3.TabIndex = 2013
        Me.LabelItemNumber3.Text = "3"
        '
        'LabelItemNumber2
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.LabelItemNumber2.Appearance = Appearance73
        Me.LabelItemNumber2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber2.Location = New System.Drawing.Point(222, 112)
        Me.LabelItemNumber2.Name = "lblNo2"
        Me.LabelItemNumber2.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber2.TabIndex = 2012
        Me.LabelItemNumber2.Text = "2"
        '
        'lblTitle11
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblTitle11.Appearance = Appearance74
        Me.lblTitle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle11.Location = New System.Drawing.Point(810, 46)
        Me.lblTitle11.Name = "lblTitle11"
        Me.lblTitle11.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle11.TabIndex = 295
        Me.lblTitle11.Text = "円"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(636, 42)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine19.TabIndex = 292
        Me.JalnorexLine19.TabStop = false
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine27.Location = New System.Drawing.Point(1, 258)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(830, 1)
        Me.JalnorexLine27.TabIndex = 262
        Me.JalnorexLine27.TabStop = false
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine23.Location = New System.Drawing.Point(1, 204)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(830, 1)
        Me.JalnorexLine23.TabIndex = 261
        Me.JalnorexLine23.TabStop = false
        '
        'LabelItemNumber1
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.LabelItemNumber1.Appearance = Appearance75
        Me.LabelItemNumber1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelItemNumber1.Location = New System.Drawing.Point(222, 60)
        Me.LabelItemNumber1.Name = "lblNo1"
        Me.LabelItemNumber1.Size = New System.Drawing.Size(21, 21)
        Me.LabelItemNumber1.TabIndex = 253
        Me.LabelItemNumber1.Text = "1"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(416, 42)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine21.TabIndex = 239
        Me.JalnorexLine21.TabStop = false
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(244, 42)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine39.TabIndex = 238
        Me.JalnorexLine39.TabStop = false
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 150)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(830, 1)
        Me.JalnorexLine40.TabIndex = 237
        Me.JalnorexLine40.TabStop = false
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine41.Location = New System.Drawing.Point(1, 96)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(830, 1)
        Me.JalnorexLine41.TabIndex = 236
        Me.JalnorexLine41.TabStop = false
        '
        'lblIkoDate1
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblIkoDate1.Appearance = Appearance76
        Me.lblIkoDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIkoDate1.JustifyFull = true
        Me.lblIkoDate1.Location = New System.Drawing.Point(12, 60)
        Me.lblIkoDate1.Name = "lblIkoDate1"
        Me.lblIkoDate1.Size = New System.Drawing.Size(198, 21)
        Me.lblIkoDate1.TabIndex = 233
        Me.lblIkoDate1.Text = "移行日又は適格合併の日"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine114.Location = New System.Drawing.Point(-1, 42)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(832, 1)
        Me.JalnorexLine114.TabIndex = 230
        Me.JalnorexLine114.TabStop = false
        '
        'lblTitle1
        '
        Appearance77.TextHAlignAsString = "Center"
        Appearance77.TextVAlignAsString = "Middle"
        Me.lblTitle1.Appearance = Appearance77
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.Location = New System.Drawing.Point(18, 12)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(776, 20)
        Me.lblTitle1.TabIndex = 1
        Me.lblTitle1.Text = "Ⅰ　公益認定の取消しにより普通法人に該当することとなった場合等の累積所得金額又は累積欠損金額の益金又は損金算入に関する明細書"
        '
        'lblRuisekiEkikinSanyuGau1_2
        '
        Appearance67.TextHAlignAsString = "Center"
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblRuisekiEkikinSanyuGau1_2.Appearance = Appearance67
        Me.lblRuisekiEkikinSanyuGau1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRuisekiEkikinSanyuGau1_2.JustifyFull = true
        Me.lblRuisekiEkikinSanyuGau1_2.Location = New System.Drawing.Point(502, 172)
        Me.lblRuisekiEkikinSanyuGau1_2.Name = "lblRuisekiEkikinSanyuGau1_2"
        Me.lblRuisekiEkikinSanyuGau1_2.Size = New System.Drawing.Size(52, 14)
    End Sub

End Class
