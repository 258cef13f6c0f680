Partial Public Class frmHtsB14x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance137 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance138 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance139 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance140 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance144 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance145 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKoekiSonkinFusannyuKokugaiKifuGaku
        '
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Location = New System.Drawing.Point(681, 1047)
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Name = "txtKoekiSonkinFusannyuKokugaiKifuGaku"
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.ReadOnly = True
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.TabIndex = 38
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.TabStop = False
        Me.txtKoekiSonkinFusannyuKokugaiKifuGaku.Value = Nothing
        '
        'lblKoekiSonkinFusannyuGaku2
        '
        appearance132.TextHAlignAsString = "Center"
        appearance132.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinFusannyuGaku2.Appearance = appearance132
        Me.lblKoekiSonkinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuGaku2.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuGaku2.Location = New System.Drawing.Point(430, 995)
        Me.lblKoekiSonkinFusannyuGaku2.Name = "lblKoekiSonkinFusannyuGaku2"
        Me.lblKoekiSonkinFusannyuGaku2.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuGaku2.TabIndex = 1046
        Me.lblKoekiSonkinFusannyuGaku2.Text = "(37)-(34)-(35)"
        '
        'lblKoekiSonkinFusannyuGaku1
        '
        appearance98.TextHAlignAsString = "Center"
        appearance98.TextVAlignAsString = "Bottom"
        Me.lblKoekiSonkinFusannyuGaku1.Appearance = appearance98
        Me.lblKoekiSonkinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuGaku1.JustifyFull = True
        Me.lblKoekiSonkinFusannyuGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinFusannyuGaku1.JustifyPaddingRight = 5
        Me.lblKoekiSonkinFusannyuGaku1.Location = New System.Drawing.Point(430, 968)
        Me.lblKoekiSonkinFusannyuGaku1.Name = "lblKoekiSonkinFusannyuGaku1"
        Me.lblKoekiSonkinFusannyuGaku1.Size = New System.Drawing.Size(230, 29)
        Me.lblKoekiSonkinFusannyuGaku1.TabIndex = 1045
        Me.lblKoekiSonkinFusannyuGaku1.Text = "同上のうち損金の額に算入されない金額"
        '
        'txtKoekiSonkinFusannyuGaku
        '
        Me.txtKoekiSonkinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiSonkinFusannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiSonkinFusannyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiSonkinFusannyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiSonkinFusannyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiSonkinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSonkinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiSonkinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiSonkinFusannyuGaku.Location = New System.Drawing.Point(681, 988)
        Me.txtKoekiSonkinFusannyuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiSonkinFusannyuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiSonkinFusannyuGaku.Name = "txtKoekiSonkinFusannyuGaku"
        Me.txtKoekiSonkinFusannyuGaku.ReadOnly = True
        Me.txtKoekiSonkinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiSonkinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiSonkinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSonkinFusannyuGaku.TabIndex = 37
        Me.txtKoekiSonkinFusannyuGaku.TabStop = False
        Me.txtKoekiSonkinFusannyuGaku.Value = Nothing
        '
        'lblKoekiSonkinFusannyuGakuNo35
        '
        appearance133.TextHAlignAsString = "Center"
        appearance133.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinFusannyuGakuNo35.Appearance = appearance133
        Me.lblKoekiSonkinFusannyuGakuNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinFusannyuGakuNo35.Location = New System.Drawing.Point(661, 968)
        Me.lblKoekiSonkinFusannyuGakuNo35.Name = "lblKoekiSonkinFusannyuGakuNo35"
        Me.lblKoekiSonkinFusannyuGakuNo35.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiSonkinFusannyuGakuNo35.TabIndex = 1043
        Me.lblKoekiSonkinFusannyuGakuNo35.Text = "38"
        '
        'lblIgaiSonkinFusannyugaku
        '
        appearance134.TextHAlignAsString = "Center"
        Me.lblIgaiSonkinFusannyugaku.Appearance = appearance134
        Me.lblIgaiSonkinFusannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblIgaiSonkinFusannyugaku.Location = New System.Drawing.Point(413, 975)
        Me.lblIgaiSonkinFusannyugaku.Name = "lblIgaiSonkinFusannyugaku"
        Me.lblIgaiSonkinFusannyugaku.Size = New System.Drawing.Size(13, 160)
        Me.lblIgaiSonkinFusannyugaku.TabIndex = 1042
        Me.lblIgaiSonkinFusannyugaku.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "損" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "不" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "入" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額" & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblKoekiKokugaiIgaiKifuGaku3
        '
        appearance135.TextHAlignAsString = "Center"
        appearance135.TextVAlignAsString = "Middle"
        Me.lblKoekiKokugaiIgaiKifuGaku3.Appearance = appearance135
        Me.lblKoekiKokugaiIgaiKifuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiIgaiKifuGaku3.JustifyPaddingLeft = 5
        Me.lblKoekiKokugaiIgaiKifuGaku3.JustifyPaddingRight = 5
        Me.lblKoekiKokugaiIgaiKifuGaku3.Location = New System.Drawing.Point(411, 937)
        Me.lblKoekiKokugaiIgaiKifuGaku3.Name = "lblKoekiKokugaiIgaiKifuGaku3"
        Me.lblKoekiKokugaiIgaiKifuGaku3.Size = New System.Drawing.Size(249, 19)
        Me.lblKoekiKokugaiIgaiKifuGaku3.TabIndex = 1041
        Me.lblKoekiKokugaiIgaiKifuGaku3.Text = "(28)-(36)"
        '
        'lblKoekiKokugaiIgaiKifuGaku2
        '
        appearance136.TextVAlignAsString = "Middle"
        Me.lblKoekiKokugaiIgaiKifuGaku2.Appearance = appearance136
        Me.lblKoekiKokugaiIgaiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiIgaiKifuGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiKokugaiIgaiKifuGaku2.JustifyPaddingRight = 5
        Me.lblKoekiKokugaiIgaiKifuGaku2.Location = New System.Drawing.Point(416, 919)
        Me.lblKoekiKokugaiIgaiKifuGaku2.Name = "lblKoekiKokugaiIgaiKifuGaku2"
        Me.lblKoekiKokugaiIgaiKifuGaku2.Size = New System.Drawing.Size(244, 19)
        Me.lblKoekiKokugaiIgaiKifuGaku2.TabIndex = 1040
        Me.lblKoekiKokugaiIgaiKifuGaku2.Text = "の寄附金額"
        '
        'lblKoekiKokugaiIgaiKifuGaku1
        '
        appearance137.TextHAlignAsString = "Center"
        appearance137.TextVAlignAsString = "Bottom"
        Me.lblKoekiKokugaiIgaiKifuGaku1.Appearance = appearance137
        Me.lblKoekiKokugaiIgaiKifuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiIgaiKifuGaku1.JustifyFull = True
        Me.lblKoekiKokugaiIgaiKifuGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiKokugaiIgaiKifuGaku1.JustifyPaddingRight = 5
        Me.lblKoekiKokugaiIgaiKifuGaku1.Location = New System.Drawing.Point(411, 899)
        Me.lblKoekiKokugaiIgaiKifuGaku1.Name = "lblKoekiKokugaiIgaiKifuGaku1"
        Me.lblKoekiKokugaiIgaiKifuGaku1.Size = New System.Drawing.Size(249, 19)
        Me.lblKoekiKokugaiIgaiKifuGaku1.TabIndex = 1039
        Me.lblKoekiKokugaiIgaiKifuGaku1.Text = "(28)の寄附金額のうち同上の寄附金以外"
        '
        'txtKoekiKokugaiIgaiKifuGaku
        '
        Me.txtKoekiKokugaiIgaiKifuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiKokugaiIgaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiKokugaiIgaiKifuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiKokugaiIgaiKifuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiKokugaiIgaiKifuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiKokugaiIgaiKifuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiKokugaiIgaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiKokugaiIgaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKokugaiIgaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiKokugaiIgaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiKokugaiIgaiKifuGaku.Location = New System.Drawing.Point(681, 919)
        Me.txtKoekiKokugaiIgaiKifuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiKokugaiIgaiKifuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiKokugaiIgaiKifuGaku.Name = "txtKoekiKokugaiIgaiKifuGaku"
        Me.txtKoekiKokugaiIgaiKifuGaku.ReadOnly = True
        Me.txtKoekiKokugaiIgaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiKokugaiIgaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiKokugaiIgaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKokugaiIgaiKifuGaku.TabIndex = 36
        Me.txtKoekiKokugaiIgaiKifuGaku.TabStop = False
        Me.txtKoekiKokugaiIgaiKifuGaku.Value = Nothing
        '
        'lblKoekiKokugaiIgaiKifuGakuNo34
        '
        appearance138.TextHAlignAsString = "Center"
        appearance138.TextVAlignAsString = "Middle"
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Appearance = appearance138
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Location = New System.Drawing.Point(661, 899)
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Name = "lblKoekiKokugaiIgaiKifuGakuNo34"
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.TabIndex = 1037
        Me.lblKoekiKokugaiIgaiKifuGakuNo34.Text = "37"
        '
        'txtKoekiKokugaiKifuGaku
        '
        Me.txtKoekiKokugaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiKokugaiKifuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiKokugaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiKokugaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKokugaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiKokugaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiKokugaiKifuGaku.Location = New System.Drawing.Point(681, 849)
        Me.txtKoekiKokugaiKifuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoekiKokugaiKifuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoekiKokugaiKifuGaku.Name = "txtKoekiKokugaiKifuGaku"
        Me.txtKoekiKokugaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiKokugaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiKokugaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiKokugaiKifuGaku.TabIndex = 15
        Me.txtKoekiKokugaiKifuGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKoekiKokugaiKifuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoekiKokugaiKifuGaku.Value = Nothing
        '
        'txtKoekiSpecialGendoGaku
        '
        Me.txtKoekiSpecialGendoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiSpecialGendoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiSpecialGendoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiSpecialGendoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSpecialGendoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiSpecialGendoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiSpecialGendoGaku.Location = New System.Drawing.Point(681, 520)
        Me.txtKoekiSpecialGendoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoekiSpecialGendoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoekiSpecialGendoGaku.Name = "txtKoekiSpecialGendoGaku"
        Me.txtKoekiSpecialGendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiSpecialGendoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiSpecialGendoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiSpecialGendoGaku.TabIndex = 13
        Me.txtKoekiSpecialGendoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKoekiSpecialGendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKoekiSpecialGendoGaku.Value = Nothing
        '
        'lblKoekiKokugaiKifuGakuNo33
        '
        appearance139.TextHAlignAsString = "Center"
        appearance139.TextVAlignAsString = "Middle"
        Me.lblKoekiKokugaiKifuGakuNo33.Appearance = appearance139
        Me.lblKoekiKokugaiKifuGakuNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiKokugaiKifuGakuNo33.Location = New System.Drawing.Point(661, 830)
        Me.lblKoekiKokugaiKifuGakuNo33.Name = "lblKoekiKokugaiKifuGakuNo33"
        Me.lblKoekiKokugaiKifuGakuNo33.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiKokugaiKifuGakuNo33.TabIndex = 1032
        Me.lblKoekiKokugaiKifuGakuNo33.Text = "36"
        '
        'lblKoekiShiteiKifuGaku22
        '
        appearance140.TextHAlignAsString = "Center"
        appearance140.TextVAlignAsString = "Middle"
        Me.lblKoekiShiteiKifuGaku22.Appearance = appearance140
        Me.lblKoekiShiteiKifuGaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShiteiKifuGaku22.JustifyPaddingLeft = 5
        Me.lblKoekiShiteiKifuGaku22.JustifyPaddingRight = 5
        Me.lblKoekiShiteiKifuGaku22.Location = New System.Drawing.Point(411, 795)
        Me.lblKoekiShiteiKifuGaku22.Name = "lblKoekiShiteiKifuGaku22"
        Me.lblKoekiShiteiKifuGaku22.Size = New System.Drawing.Size(249, 29)
        Me.lblKoekiShiteiKifuGaku22.TabIndex = 1031
        Me.lblKoekiShiteiKifuGaku22.Text = "(41の計)"
        '
        'lblKoekiShiteiKifuGaku21
        '
        appearance141.TextHAlignAsString = "Center"
        appearance141.TextVAlignAsString = "Bottom"
        Me.lblKoekiShiteiKifuGaku21.Appearance = appearance141
        Me.lblKoekiShiteiKifuGaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShiteiKifuGaku21.JustifyFull = True
        Me.lblKoekiShiteiKifuGaku21.JustifyPaddingLeft = 5
        Me.lblKoekiShiteiKifuGaku21.JustifyPaddingRight = 5
        Me.lblKoekiShiteiKifuGaku21.Location = New System.Drawing.Point(411, 766)
        Me.lblKoekiShiteiKifuGaku21.Name = "lblKoekiShiteiKifuGaku21"
        Me.lblKoekiShiteiKifuGaku21.Size = New System.Drawing.Size(249, 29)
        Me.lblKoekiShiteiKifuGaku21.TabIndex = 1030
        Me.lblKoekiShiteiKifuGaku21.Text = "指定寄附金等の金額"
        '
        'txtKoekiShiteiKifuGaku2
        '
        Me.txtKoekiShiteiKifuGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiShiteiKifuGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiShiteiKifuGaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiShiteiKifuGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiShiteiKifuGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoekiShiteiKifuGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiShiteiKifuGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiShiteiKifuGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiShiteiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiShiteiKifuGaku2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKoekiShiteiKifuGaku2.Location = New System.Drawing.Point(681, 780)
        Me.txtKoekiShiteiKifuGaku2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiShiteiKifuGaku2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiShiteiKifuGaku2.Name = "txtKoekiShiteiKifuGaku2"
        Me.txtKoekiShiteiKifuGaku2.ReadOnly = True
        Me.txtKoekiShiteiKifuGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiShiteiKifuGaku2.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiShiteiKifuGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiShiteiKifuGaku2.TabIndex = 35
        Me.txtKoekiShiteiKifuGaku2.TabStop = False
        Me.txtKoekiShiteiKifuGaku2.Value = Nothing
        '
        'lblKoekiShiteiKifuGaku2No32
        '
        appearance142.TextHAlignAsString = "Center"
        appearance142.TextVAlignAsString = "Middle"
        Me.lblKoekiShiteiKifuGaku2No32.Appearance = appearance142
        Me.lblKoekiShiteiKifuGaku2No32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShiteiKifuGaku2No32.Location = New System.Drawing.Point(661, 761)
        Me.lblKoekiShiteiKifuGaku2No32.Name = "lblKoekiShiteiKifuGaku2No32"
        Me.lblKoekiShiteiKifuGaku2No32.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiShiteiKifuGaku2No32.TabIndex = 1028
        Me.lblKoekiShiteiKifuGaku2No32.Text = "35"
        '
        'lblKoekiSonkinSannyuLimitGaku2
        '
        appearance143.TextHAlignAsString = "Center"
        appearance143.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinSannyuLimitGaku2.Appearance = appearance143
        Me.lblKoekiSonkinSannyuLimitGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinSannyuLimitGaku2.JustifyFull = True
        Me.lblKoekiSonkinSannyuLimitGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinSannyuLimitGaku2.JustifyPaddingRight = 5
        Me.lblKoekiSonkinSannyuLimitGaku2.Location = New System.Drawing.Point(430, 700)
        Me.lblKoekiSonkinSannyuLimitGaku2.Name = "lblKoekiSonkinSannyuLimitGaku2"
        Me.lblKoekiSonkinSannyuLimitGaku2.Size = New System.Drawing.Size(230, 21)
        Me.lblKoekiSonkinSannyuLimitGaku2.TabIndex = 1027
        Me.lblKoekiSonkinSannyuLimitGaku2.Text = "(31)、((31)と(32)のうち多い金額)"
        '
        'lblKoekiSonkinSannyuLimitGaku1
        '
        appearance144.TextHAlignAsString = "Center"
        appearance144.TextVAlignAsString = "Bottom"
        Me.lblKoekiSonkinSannyuLimitGaku1.Appearance = appearance144
        Me.lblKoekiSonkinSannyuLimitGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinSannyuLimitGaku1.JustifyFull = True
        Me.lblKoekiSonkinSannyuLimitGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiSonkinSannyuLimitGaku1.JustifyPaddingRight = 5
        Me.lblKoekiSonkinSannyuLimitGaku1.Location = New System.Drawing.Point(430, 676)
        Me.lblKoekiSonkinSannyuLimitGaku1.Name = "lblKoekiSonkinSannyuLimitGaku1"
        Me.lblKoekiSonkinSannyuLimitGaku1.Size = New System.Drawing.Size(230, 21)
        Me.lblKoekiSonkinSannyuLimitGaku1.TabIndex = 1026
        Me.lblKoekiSonkinSannyuLimitGaku1.Text = "損金算入限度額"
        '
        'lblKoekiSonkinSannyuLimitGakuNo31
        '
        appearance145.TextHAlignAsString = "Center"
        appearance145.TextVAlignAsString = "Middle"
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Appearance = appearance145
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Location = New System.Drawing.Point(661, 681)
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Name = "lblKoekiSonkinSannyuLimitGakuNo31"
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiSonkinSannyuLimitGakuNo31.TabIndex = 1024
        Me.lblKoekiSonkinSannyuLimitGakuNo31.Text = "34"
        '
        'txtKoekiYushiGaku
        '
        Me.txtKoekiYushiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoekiYushiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoekiYushiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoekiYushiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoekiYushiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiYushiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiYushiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiYushiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKoekiYushiGaku.Location = New System.Drawing.Point(681, 608)
        Me.txtKoekiYushiGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtKoekiYushiGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtKoekiYushiGaku.Name = "txtKoekiYushiGaku"
        Me.txtKoekiYushiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoekiYushiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKoekiYushiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKoekiYushiGaku.TabIndex = 14
        Me.txtKoekiYushiGaku.Value = Nothing
        '
        'txtKoekiSpecialGendoGakuNo32
        '
        appearance146.TextHAlignAsString = "Center"
        appearance146.TextVAlignAsString = "Middle"
        Me.txtKoekiSpecialGendoGakuNo32.Appearance = appearance146
        Me.txtKoekiSpecialGendoGakuNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoekiSpecialGendoGakuNo32.Location = New System.Drawing.Point(661, 501)
        Me.txtKoekiSpecialGendoGakuNo32.Name = "txtKoekiSpecialGendoGakuNo32"
        Me.txtKoekiSpecialGendoGakuNo32.Size = New System.Drawing.Size(18, 58)
        Me.txtKoekiSpecialGendoGakuNo32.TabIndex = 1022
        Me.txtKoekiSpecialGendoGakuNo32.Text = "32"
        '
        'lblKoekiSpecialGendoGaku1
        '
        appearance147.TextHAlignAsString = "Center"
        appearance147.TextVAlignAsString = "Middle"
        Me.lblKoekiSpecialGendoGaku1.Appearance = appearance147
        Me.lblKoekiSpecialGendoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiSpecialGendoGaku1.JustifyFull = True
        Me.lblKoekiSpecialGendoGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiSpecialGendoGaku1.JustifyPaddingRight = 5
        Me.lblKoekiSpecialGendoGaku1.Location = New System.Drawing.Point(430, 504)
        Me.lblKoekiSpecialGendoGaku1.Name = "lblKoekiSpecialGendoGaku1"
        Me.lblKoekiSpecialGendoGaku1.Size = New System.Drawing.Size(230, 21)
        Me.lblKoekiSpecialGendoGaku1.TabIndex = 1018
        Me.lblKoekiSpecialGendoGaku1.Text = "公益社団法人又は公益財団法人"
        '
        'lblKoekiYushiGaku2
        '
        appearance148.TextVAlignAsString = "Middle"
        Me.lblKoekiYushiGaku2.Appearance = appearance148
        Me.lblKoekiYushiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiYushiGaku2.JustifyPaddingLeft = 5
        Me.lblKoekiYushiGaku2.JustifyPaddingRight = 5
        Me.lblKoekiYushiGaku2.Location = New System.Drawing.Point(436, 602)
        Me.lblKoekiYushiGaku2.Name = "lblKoekiYushiGaku2"
        Me.lblKoekiYushiGaku2.Size = New System.Drawing.Size(223, 21)
        Me.lblKoekiYushiGaku2.TabIndex = 1017
        Me.lblKoekiYushiGaku2.Text = "損金算入限度額"
        '
        'lblKoekiYushiGaku1
        '
        appearance149.TextHAlignAsString = "Center"
        appearance149.TextVAlignAsString = "Bottom"
        Me.lblKoekiYushiGaku1.Appearance = appearance149
        Me.lblKoekiYushiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiYushiGaku1.JustifyFull = True
        Me.lblKoekiYushiGaku1.JustifyPaddingLeft = 5
        Me.lblKoekiYushiGaku1.JustifyPaddingRight = 5
        Me.lblKoekiYushiGaku1.Location = New System.Drawing.Point(430, 580)
        Me.lblKoekiYushiGaku1.Name = "lblKoekiYushiGaku1"
        Me.lblKoekiYushiGaku1.Size = New System.Drawing.Size(230, 21)
        Me.lblKoekiYushiGaku1.TabIndex = 1016
        Me.lblKoekiYushiGaku1.Text = "長期給付事業を行う共済組合等の"
        '
        'lblKoekiYushiGakuNo33
        '
        appearance150.TextHAlignAsString = "Center"
        appearance150.TextVAlignAsString = "Middle"
        Me.lblKoekiYushiGakuNo33.Appearance = appearance150
        Me.lblKoekiYushiGakuNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiYushiGakuNo33.Location = New System.Drawing.Point(661, 589)
        Me.lblKoekiYushiGakuNo33.Name = "lblKoekiYushiGakuNo33"
        Me.lblKoekiYushiGakuNo33.Size = New System.Drawing.Size(18, 58)
        Me.lblKoekiYushiGakuNo33.TabIndex = 1014
        Me.lblKoekiYushiGakuNo33.Text = "33"
        '
        'lblKoekiShishutsumaeShotokuPercentGakuNo28
        '
        appearance151.TextHAlignAsString = "Center"
        appearance151.TextVAlignAsString = "Middle"
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Appearance = appearance151
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Location = New System.Drawing.Point(661, 376)
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Name = "lblKoekiShishutsumaeShotokuPercentGakuNo28"
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.Size = New System.Drawing.Size(18, 88)
        Me.lblKoekiShishutsumaeShotokuPercentGakuNo28.TabIndex = 1012
    End Sub

End Class
