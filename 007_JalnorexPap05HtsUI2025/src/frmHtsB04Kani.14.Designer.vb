Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。コードエディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.TabStop = False
        Me.JalnorexLine38.Text = "\\\"
        '
        'lblGensanFusannyugaku1
        '
        Appearance97.TextVAlignAsString = "Middle"
        Me.lblGensanFusannyugaku1.Appearance = Appearance97
        Me.lblGensanFusannyugaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanFusannyugaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanFusannyugaku1.JustifyFull = True
        Me.lblGensanFusannyugaku1.Location = New System.Drawing.Point(37, 638)
        Me.lblGensanFusannyugaku1.Name = "lblGensanFusannyugaku1"
        Me.lblGensanFusannyugaku1.Size = New System.Drawing.Size(288, 14)
        Me.lblGensanFusannyugaku1.TabIndex = 147
        Me.lblGensanFusannyugaku1.Text = "受取配当等の益金不算入額"
        '
        'lblGensanKagonoKanpuKin1
        '
        Appearance104.TextVAlignAsString = "Middle"
        Me.lblGensanKagonoKanpuKin1.Appearance = Appearance104
        Me.lblGensanKagonoKanpuKin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKagonoKanpuKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKagonoKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKagonoKanpuKin1.JustifyFull = True
        Me.lblGensanKagonoKanpuKin1.Location = New System.Drawing.Point(37, 753)
        Me.lblGensanKagonoKanpuKin1.Name = "lblGensanKagonoKanpuKin1"
        Me.lblGensanKagonoKanpuKin1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanKagonoKanpuKin1.TabIndex = 156
        Me.lblGensanKagonoKanpuKin1.Text = "法人税等の中間納付額及び過誤納に係る還付金額"
        '
        'lblGensanKurimodoshiKanpuKin1
        '
        Appearance100.TextVAlignAsString = "Middle"
        Me.lblGensanKurimodoshiKanpuKin1.Appearance = Appearance100
        Me.lblGensanKurimodoshiKanpuKin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanKurimodoshiKanpuKin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanKurimodoshiKanpuKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanKurimodoshiKanpuKin1.JustifyFull = True
        Me.lblGensanKurimodoshiKanpuKin1.Location = New System.Drawing.Point(37, 781)
        Me.lblGensanKurimodoshiKanpuKin1.Name = "lblGensanKurimodoshiKanpuKin1"
        Me.lblGensanKurimodoshiKanpuKin1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanKurimodoshiKanpuKin1.TabIndex = 162
        Me.lblGensanKurimodoshiKanpuKin1.Text = "所得税額等及び欠損金の繰戻しによる還付金額等"
        '
        'lblGensanJigyoZeigaku1
        '
        Appearance102.TextVAlignAsString = "Middle"
        Me.lblGensanJigyoZeigaku1.Appearance = Appearance102
        Me.lblGensanJigyoZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanJigyoZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanJigyoZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanJigyoZeigaku1.JustifyFull = True
        Me.lblGensanJigyoZeigaku1.Location = New System.Drawing.Point(37, 599)
        Me.lblGensanJigyoZeigaku1.Name = "lblGensanJigyoZeigaku1"
        Me.lblGensanJigyoZeigaku1.Size = New System.Drawing.Size(288, 14)
        Me.lblGensanJigyoZeigaku1.TabIndex = 143
        Me.lblGensanJigyoZeigaku1.Text = "納税充当金から支出した事業"
        '
        'lblGensanNinyoGaku1
        '
        Appearance105.TextVAlignAsString = "Middle"
        Me.lblGensanNinyoGaku1.Appearance = Appearance105
        Me.lblGensanNinyoGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanNinyoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanNinyoGaku1.JustifyFull = True
        Me.lblGensanNinyoGaku1.Location = New System.Drawing.Point(36, 571)
        Me.lblGensanNinyoGaku1.Name = "lblGensanNinyoGaku1"
        Me.lblGensanNinyoGaku1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanNinyoGaku1.TabIndex = 139
        Me.lblGensanNinyoGaku1.Text = "減価償却超過額の当期認容額"
        '
        'txtGensanNinyoGaku1
        '
        Me.txtGensanNinyoGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanNinyoGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtGensanNinyoGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanNinyoGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanNinyoGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanNinyoGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanNinyoGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanNinyoGaku1.Location = New System.Drawing.Point(355, 573)
        Me.txtGensanNinyoGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanNinyoGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanNinyoGaku1.Name = "txtGensanNinyoGaku1"
        Me.txtGensanNinyoGaku1.ReadOnly = True
        Me.txtGensanNinyoGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGensanNinyoGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanNinyoGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku1.TabIndex = 0
        Me.txtGensanNinyoGaku1.TabStop = False
        Me.txtGensanNinyoGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGensanNinyoGaku1.Value = Nothing
        '
        'lblGensanNinyoGaku2
        '
        Appearance106.TextHAlignAsString = "Center"
        Appearance106.TextVAlignAsString = "Middle"
        Me.lblGensanNinyoGaku2.Appearance = Appearance106
        Me.lblGensanNinyoGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanNinyoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanNinyoGaku2.Location = New System.Drawing.Point(328, 573)
        Me.lblGensanNinyoGaku2.Name = "lblGensanNinyoGaku2"
        Me.lblGensanNinyoGaku2.Size = New System.Drawing.Size(20, 22)
        Me.lblGensanNinyoGaku2.TabIndex = 140
        Me.lblGensanNinyoGaku2.Text = "12"
        '
        'txtGensanNinyoGaku2
        '
        Me.txtGensanNinyoGaku2.BackColor = System.Drawing.Color.White
        Me.txtGensanNinyoGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanNinyoGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtGensanNinyoGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanNinyoGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanNinyoGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanNinyoGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanNinyoGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanNinyoGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanNinyoGaku2.Location = New System.Drawing.Point(491, 573)
        Me.txtGensanNinyoGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanNinyoGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanNinyoGaku2.Name = "txtGensanNinyoGaku2"
        Me.txtGensanNinyoGaku2.ReadOnly = True
        Me.txtGensanNinyoGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGensanNinyoGaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtGensanNinyoGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanNinyoGaku2.TabIndex = 7
        Me.txtGensanNinyoGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGensanNinyoGaku2.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(33, 111)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine41.TabIndex = 144
        Me.JalnorexLine41.TabStop = False
        '
        'lblKasan
        '
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Middle"
        Me.lblKasan.Appearance = Appearance117
        Me.lblKasan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasan.Location = New System.Drawing.Point(8, 88)
        Me.lblKasan.Name = "lblKasan"
        Me.lblKasan.Size = New System.Drawing.Size(24, 450)
        Me.lblKasan.TabIndex = 91
        Me.lblKasan.Text = "加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'lblKasanFutaiZeiOther
        '
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblKasanFutaiZeiOther.Appearance = Appearance118
        Me.lblKasanFutaiZeiOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFutaiZeiOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFutaiZeiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFutaiZeiOther.Location = New System.Drawing.Point(624, 146)
        Me.lblKasanFutaiZeiOther.Name = "lblKasanFutaiZeiOther"
        Me.lblKasanFutaiZeiOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKasanFutaiZeiOther.TabIndex = 125
        Me.lblKasanFutaiZeiOther.Text = "そ の 他"
        '
        'lblKasanFusannyugakuOther
        '
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblKasanFusannyugakuOther.Appearance = Appearance119
        Me.lblKasanFusannyugakuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFusannyugakuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFusannyugakuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFusannyugakuOther.Location = New System.Drawing.Point(624, 230)
        Me.lblKasanFusannyugakuOther.Name = "lblKasanFusannyugakuOther"
        Me.lblKasanFusannyugakuOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKasanFusannyugakuOther.TabIndex = 127
        Me.lblKasanFusannyugakuOther.Text = "そ の 他"
        '
        'lblKasanShokei31
        '
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblKasanShokei31.Appearance = Appearance120
        Me.lblKasanShokei31.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShokei31.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShokei31.Location = New System.Drawing.Point(624, 523)
        Me.lblKasanShokei31.Name = "lblKasanShokei31"
        Me.lblKasanShokei31.Size = New System.Drawing.Size(68, 18)
        Me.lblKasanShokei31.TabIndex = 136
        Me.lblKasanShokei31.Text = "外" & Global.Microsoft.VisualBasic.ChrW(12288) & "※"
        '
        'txtKasanShokei31
        '
        Me.txtKasanShokei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei31.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei31.Location = New System.Drawing.Point(697, 523)
        Me.txtKasanShokei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei31.Name = "txtKasanShokei31"
        Me.txtKasanShokei31.ReadOnly = True
        Me.txtKasanShokei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokei31.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanShokei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei31.TabIndex = 29
        Me.txtKasanShokei31.TabStop = False
        Me.txtKasanShokei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei31.Value = Nothing
        '
        'txtKasanShokei32
        '
        Me.txtKasanShokei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei32.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei32.Location = New System.Drawing.Point(697, 546)
        Me.txtKasanShokei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei32.Name = "txtKasanShokei32"
        Me.txtKasanShokei32.ReadOnly = True
        Me.txtKasanShokei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokei32.Size = New System.Drawing.Size(116, 20)
        Me.txtKasanShokei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei32.TabIndex = 30
        Me.txtKasanShokei32.TabStop = False
        Me.txtKasanShokei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei32.Value = Nothing
        '
        'txtKasanShokyakuChokagaku1
        '
        Me.txtKasanShokyakuChokagaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokyakuChokagaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokyakuChokagaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokyakuChokagaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokyakuChokagaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokyakuChokagaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokyakuChokagaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokyakuChokagaku1.Location = New System.Drawing.Point(355, 172)
        Me.txtKasanShokyakuChokagaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokyakuChokagaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokyakuChokagaku1.Name = "txtKasanShokyakuChokagaku1"
        Me.txtKasanShokyakuChokagaku1.ReadOnly = True
        Me.txtKasanShokyakuChokagaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokyakuChokagaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokyakuChokagaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku1.TabIndex = 0
        Me.txtKasanShokyakuChokagaku1.TabStop = False
        Me.txtKasanShokyakuChokagaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokyakuChokagaku1.Value = Nothing
        '
        'txtKasanShokyakuChokagaku2
        '
        Me.txtKasanShokyakuChokagaku2.BackColor = System.Drawing.Color.White
        Me.txtKasanShokyakuChokagaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokyakuChokagaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokyakuChokagaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokyakuChokagaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokyakuChokagaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokyakuChokagaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanShokyakuChokagaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokyakuChokagaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasanShokyakuChokagaku2.Location = New System.Drawing.Point(491, 172)
        Me.txtKasanShokyakuChokagaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokyakuChokagaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokyakuChokagaku2.Name = "txtKasanShokyakuChokagaku2"
        Me.txtKasanShokyakuChokagaku2.ReadOnly = True
        Me.txtKasanShokyakuChokagaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokyakuChokagaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokyakuChokagaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokyakuChokagaku2.TabIndex = 4
        Me.txtKasanShokyakuChokagaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokyakuChokagaku2.Value = Nothing
        '
        'txtKasanShokei2
        '
        Me.txtKasanShokei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei2.Location = New System.Drawing.Point(491, 535)
        Me.txtKasanShokei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei2.Name = "txtKasanShokei2"
        Me.txtKasanShokei2.ReadOnly = True
        Me.txtKasanShokei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei2.TabIndex = 28
        Me.txtKasanShokei2.TabStop = False
        Me.txtKasanShokei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei2.Value = Nothing
        '
        'txtKasanShokei1
        '
        Me.txtKasanShokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShokei1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShokei1.Location = New System.Drawing.Point(355, 535)
        Me.txtKasanShokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShokei1.Name = "txtKasanShokei1"
        Me.txtKasanShokei1.ReadOnly = True
        Me.txtKasanShokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanShokei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanShokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShokei1.TabIndex = 27
        Me.txtKasanShokei1.TabStop = False
        Me.txtKasanShokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanShokei1.Value = Nothing
        '
        'txtKasanFusannyugaku
        '
        Me.txtKasanFusannyugaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFusannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanFusannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanFusannyugaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanFusannyugaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanFusannyugaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanFusannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFusannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFusannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanFusannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanFusannyugaku.Location = New System.Drawing.Point(355, 229)
        Me.txtKasanFusannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanFusannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanFusannyugaku.Name = "txtKasanFusannyugaku"
        Me.txtKasanFusannyugaku.ReadOnly = True
        Me.txtKasanFusannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.Clear, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasanFusannyugaku.Size = New System.Drawing.Size(128, 20)
        Me.txtKasanFusannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanFusannyugaku.TabIndex = 25
        Me.txtKasanFusannyugaku.TabStop = False
        Me.txtKasanFusannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasanFusannyugaku.Value = Nothing
        '
        'txtKasanShichosonZei1
        '
        Me.txtKasanShichosonZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShichosonZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanShichosonZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKasanShichosonZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanShichosonZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanShichosonZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanShichosonZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShichosonZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasanShichosonZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanShichosonZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanShichosonZei1.Location = New System.Drawing.Point(355, 88)
        Me.txtKasanShichosonZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanShichosonZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanShichosonZei1.Name = "txtKasanShichosonZei1"
        Me.txtKasanShichosonZei1.ReadOnly = True

    End Sub

End Class
