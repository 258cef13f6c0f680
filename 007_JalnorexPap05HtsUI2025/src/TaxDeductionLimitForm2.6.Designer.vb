Partial Public Class frmHtsB10x08
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance117 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance116 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance118 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShahoSonkinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoSonkinGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoSonkinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinGaku.TabIndex = 0
        Me.txtShahoSonkinGaku.TabStop = False
        Me.txtShahoSonkinGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoSonkinGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoSonkinGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance110.TextHAlignAsString = "Center"
        Appearance110.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinGaku3.Appearance = Appearance110
        Me.lblShahoSonkinGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinGaku3.Location = New System.Drawing.Point(647, 143)
        Me.lblShahoSonkinGaku3.Name = "lblShahoSonkinGaku3"
        Me.lblShahoSonkinGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoSonkinGaku3.TabIndex = 1958
        Me.lblShahoSonkinGaku3.Text = "6"
        Appearance113.TextHAlignAsString = "Center"
        Appearance113.TextVAlignAsString = "Top"
        Me.lblShahoSonkinGaku2.Appearance = Appearance113
        Me.lblShahoSonkinGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinGaku2.JustifyPaddingLeft = 5
        Me.lblShahoSonkinGaku2.JustifyPaddingRight = 5
        Me.lblShahoSonkinGaku2.Location = New System.Drawing.Point(441, 166)
        Me.lblShahoSonkinGaku2.Name = "lblShahoSonkinGaku2"
        Me.lblShahoSonkinGaku2.Size = New System.Drawing.Size(205, 23)
        Me.lblShahoSonkinGaku2.TabIndex = 1957
        Me.lblShahoSonkinGaku2.Text = "(3)－(5)"
        Appearance114.TextHAlignAsString = "Center"
        Appearance114.TextVAlignAsString = "Bottom"
        Me.lblShahoSonkinGaku1.Appearance = Appearance114
        Me.lblShahoSonkinGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinGaku1.JustifyFull = True
        Me.lblShahoSonkinGaku1.JustifyPaddingLeft = 5
        Me.lblShahoSonkinGaku1.JustifyPaddingRight = 5
        Me.lblShahoSonkinGaku1.Location = New System.Drawing.Point(441, 143)
        Me.lblShahoSonkinGaku1.Name = "lblShahoSonkinGaku1"
        Me.lblShahoSonkinGaku1.Size = New System.Drawing.Size(205, 23)
        Me.lblShahoSonkinGaku1.TabIndex = 1956
        Me.lblShahoSonkinGaku1.Text = "損金算入額"
        Me.txtShahoSonkinShahoKeihiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoSonkinShahoKeihiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShahoSonkinShahoKeihiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoSonkinShahoKeihiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinShahoKeihiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoSonkinShahoKeihiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoSonkinShahoKeihiGaku.Location = New System.Drawing.Point(674, 108)
        Me.txtShahoSonkinShahoKeihiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoSonkinShahoKeihiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoSonkinShahoKeihiGaku.Name = "txtShahoSonkinShahoKeihiGaku"
        Me.txtShahoSonkinShahoKeihiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoSonkinShahoKeihiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoSonkinShahoKeihiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinShahoKeihiGaku.TabIndex = 5
        Me.txtShahoSonkinShahoKeihiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoSonkinShahoKeihiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoSonkinShahoKeihiGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance115.TextHAlignAsString = "Center"
        Appearance115.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinShahoKeihiGaku3.Appearance = Appearance115
        Me.lblShahoSonkinShahoKeihiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinShahoKeihiGaku3.Location = New System.Drawing.Point(647, 96)
        Me.lblShahoSonkinShahoKeihiGaku3.Name = "lblShahoSonkinShahoKeihiGaku3"
        Me.lblShahoSonkinShahoKeihiGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoSonkinShahoKeihiGaku3.TabIndex = 1954
        Me.lblShahoSonkinShahoKeihiGaku3.Text = "5"
        Appearance117.TextHAlignAsString = "Center"
        Appearance117.TextVAlignAsString = "Bottom"
        Me.lblShahoSonkinShahoKeihiGaku1.Appearance = Appearance117
        Me.lblShahoSonkinShahoKeihiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinShahoKeihiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinShahoKeihiGaku1.JustifyFull = True
        Me.lblShahoSonkinShahoKeihiGaku1.JustifyPaddingLeft = 1
        Me.lblShahoSonkinShahoKeihiGaku1.JustifyPaddingRight = 1
        Me.lblShahoSonkinShahoKeihiGaku1.Location = New System.Drawing.Point(441, 103)
        Me.lblShahoSonkinShahoKeihiGaku1.Name = "lblShahoSonkinShahoKeihiGaku1"
        Me.lblShahoSonkinShahoKeihiGaku1.Size = New System.Drawing.Size(205, 23)
        Me.lblShahoSonkinShahoKeihiGaku1.TabIndex = 1952
        Me.lblShahoSonkinShahoKeihiGaku1.Text = "同上のうち社会保険診療報酬に係る経費の額"
        Appearance120.TextHAlignAsString = "Center"
        Appearance120.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance120
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(797, 50)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(18, 15)
        Me.lblYen2.TabIndex = 1951
        Me.lblYen2.Text = "円"
        Me.txtShahoSonkinKeihiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoSonkinKeihiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShahoSonkinKeihiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoSonkinKeihiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinKeihiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoSonkinKeihiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoSonkinKeihiGaku.Location = New System.Drawing.Point(674, 65)
        Me.txtShahoSonkinKeihiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoSonkinKeihiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoSonkinKeihiGaku.Name = "txtShahoSonkinKeihiGaku"
        Me.txtShahoSonkinKeihiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoSonkinKeihiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoSonkinKeihiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinKeihiGaku.TabIndex = 4
        Me.txtShahoSonkinKeihiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoSonkinKeihiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoSonkinKeihiGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance121.TextHAlignAsString = "Center"
        Appearance121.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinKeihiGaku2.Appearance = Appearance121
        Me.lblShahoSonkinKeihiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinKeihiGaku2.Location = New System.Drawing.Point(647, 49)
        Me.lblShahoSonkinKeihiGaku2.Name = "lblShahoSonkinKeihiGaku2"
        Me.lblShahoSonkinKeihiGaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoSonkinKeihiGaku2.TabIndex = 1948
        Me.lblShahoSonkinKeihiGaku2.Text = "4"
        Appearance129.TextHAlignAsString = "Center"
        Appearance129.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinKeihiGaku1.Appearance = Appearance129
        Me.lblShahoSonkinKeihiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinKeihiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinKeihiGaku1.JustifyFull = True
        Me.lblShahoSonkinKeihiGaku1.JustifyPaddingLeft = 1
        Me.lblShahoSonkinKeihiGaku1.JustifyPaddingRight = 1
        Me.lblShahoSonkinKeihiGaku1.Location = New System.Drawing.Point(441, 49)
        Me.lblShahoSonkinKeihiGaku1.Name = "lblShahoSonkinKeihiGaku1"
        Me.lblShahoSonkinKeihiGaku1.Size = New System.Drawing.Size(205, 46)
        Me.lblShahoSonkinKeihiGaku1.TabIndex = 1946
        Me.lblShahoSonkinKeihiGaku1.Text = "医業又は歯科医業に係る経費の額"
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(440, 48)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 141)
        Me.JalnorexLine11.TabIndex = 1943
        Me.JalnorexLine11.TabStop = False
        Me.txtShahoSonkinLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShahoSonkinLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoSonkinLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShahoSonkinLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShahoSonkinLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShahoSonkinLimitGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShahoSonkinLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShahoSonkinLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoSonkinLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShahoSonkinLimitGaku.Location = New System.Drawing.Point(267, 155)
        Me.txtShahoSonkinLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoSonkinLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoSonkinLimitGaku.Name = "txtShahoSonkinLimitGaku"
        Me.txtShahoSonkinLimitGaku.ReadOnly = True
        Me.txtShahoSonkinLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoSonkinLimitGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoSonkinLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoSonkinLimitGaku.TabIndex = 0
        Me.txtShahoSonkinLimitGaku.TabStop = False
        Me.txtShahoSonkinLimitGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoSonkinLimitGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoSonkinLimitGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance118.TextHAlignAsString = "Center"
        Appearance118.TextVAlignAsString = "Middle"
        Me.lblShahoSonkinLimitGaku3.Appearance = Appearance118
        Me.lblShahoSonkinLimitGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinLimitGaku3.Location = New System.Drawing.Point(240, 143)
        Me.lblShahoSonkinLimitGaku3.Name = "lblShahoSonkinLimitGaku3"
        Me.lblShahoSonkinLimitGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoSonkinLimitGaku3.TabIndex = 1941
        Me.lblShahoSonkinLimitGaku3.Text = "3"
        Appearance130.TextHAlignAsString = "Center"
        Appearance130.TextVAlignAsString = "Top"
        Me.lblShahoSonkinLimitGaku2.Appearance = Appearance130
        Me.lblShahoSonkinLimitGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinLimitGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinLimitGaku2.JustifyPaddingLeft = 5
        Me.lblShahoSonkinLimitGaku2.JustifyPaddingRight = 5
        Me.lblShahoSonkinLimitGaku2.Location = New System.Drawing.Point(1, 160)
        Me.lblShahoSonkinLimitGaku2.Name = "lblShahoSonkinLimitGaku2"
        Me.lblShahoSonkinLimitGaku2.Size = New System.Drawing.Size(238, 15)
        Me.lblShahoSonkinLimitGaku2.TabIndex = 1940
        Me.lblShahoSonkinLimitGaku2.Text = "(16)"
        Appearance131.TextHAlignAsString = "Center"
        Appearance131.TextVAlignAsString = "Bottom"
        Me.lblShahoSonkinLimitGaku1.Appearance = Appearance131
        Me.lblShahoSonkinLimitGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoSonkinLimitGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoSonkinLimitGaku1.JustifyFull = True
        Me.lblShahoSonkinLimitGaku1.JustifyPaddingLeft = 5
        Me.lblShahoSonkinLimitGaku1.JustifyPaddingRight = 5
        Me.lblShahoSonkinLimitGaku1.Location = New System.Drawing.Point(1, 144)
        Me.lblShahoSonkinLimitGaku1.Name = "lblShahoSonkinLimitGaku1"
        Me.lblShahoSonkinLimitGaku1.Size = New System.Drawing.Size(238, 15)
        Me.lblShahoSonkinLimitGaku1.TabIndex = 1939
        Me.lblShahoSonkinLimitGaku1.Text = "損金算入限度額"
        Me.txtShahoShinryoShahoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoShinryoShahoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShahoShinryoShahoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoShinryoShahoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoShinryoShahoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoShinryoShahoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoShinryoShahoGaku.Location = New System.Drawing.Point(267, 108)
        Me.txtShahoShinryoShahoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoShinryoShahoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoShinryoShahoGaku.Name = "txtShahoShinryoShahoGaku"
        Me.txtShahoShinryoShahoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoShinryoShahoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoShinryoShahoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoShinryoShahoGaku.TabIndex = 3
        Me.txtShahoShinryoShahoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoShinryoShahoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoShinryoShahoGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance132.TextHAlignAsString = "Center"
        Appearance132.TextVAlignAsString = "Middle"
        Me.lblShahoShinryoShahoGaku3.Appearance = Appearance132
        Me.lblShahoShinryoShahoGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoShinryoShahoGaku3.Location = New System.Drawing.Point(240, 96)
        Me.lblShahoShinryoShahoGaku3.Name = "lblShahoShinryoShahoGaku3"
        Me.lblShahoShinryoShahoGaku3.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoShinryoShahoGaku3.TabIndex = 1937
        Me.lblShahoShinryoShahoGaku3.Text = "2"
        Appearance111.TextHAlignAsString = "Center"
        Appearance111.TextVAlignAsString = "Bottom"
        Me.lblShahoShinryoShahoGaku1.Appearance = Appearance111
        Me.lblShahoShinryoShahoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoShinryoShahoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoShinryoShahoGaku1.JustifyFull = True
        Me.lblShahoShinryoShahoGaku1.JustifyPaddingLeft = 1
        Me.lblShahoShinryoShahoGaku1.JustifyPaddingRight = 1
        Me.lblShahoShinryoShahoGaku1.Location = New System.Drawing.Point(1, 103)
        Me.lblShahoShinryoShahoGaku1.Name = "lblShahoShinryoShahoGaku1"
        Me.lblShahoShinryoShahoGaku1.Size = New System.Drawing.Size(238, 23)
        Me.lblShahoShinryoShahoGaku1.TabIndex = 1935
        Me.lblShahoShinryoShahoGaku1.Text = "同上のうち社会保険診療報酬に係る収入金額"
        Appearance112.TextHAlignAsString = "Center"
        Appearance112.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance112
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(390, 50)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(18, 15)
        Me.lblYen1.TabIndex = 1934
        Me.lblYen1.Text = "円"
        Appearance116.TextHAlignAsString = "Center"
        Appearance116.TextVAlignAsString = "Middle"
        Me.lblShahoShinryoGaku2.Appearance = Appearance116
        Me.lblShahoShinryoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoShinryoGaku2.Location = New System.Drawing.Point(240, 49)
        Me.lblShahoShinryoGaku2.Name = "lblShahoShinryoGaku2"
        Me.lblShahoShinryoGaku2.Size = New System.Drawing.Size(22, 46)
        Me.lblShahoShinryoGaku2.TabIndex = 1932
        Me.lblShahoShinryoGaku2.Text = "1"
        Me.txtShahoShinryoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShahoShinryoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtShahoShinryoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoShinryoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoShinryoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShahoShinryoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShahoShinryoGaku.Location = New System.Drawing.Point(267, 65)
        Me.txtShahoShinryoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShahoShinryoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShahoShinryoGaku.Name = "txtShahoShinryoGaku"
        Me.txtShahoShinryoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShahoShinryoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtShahoShinryoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShahoShinryoGaku.TabIndex = 2
        Me.txtShahoShinryoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShahoShinryoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        CType(Me.txtShahoShinryoGaku, GrapeCity.Win.Input.Number).Value = Nothing
        Appearance133.TextHAlignAsString = "Center"
        Appearance133.TextVAlignAsString = "Middle"
        Me.lblShahoShinryoGaku1.Appearance = Appearance133
        Me.lblShahoShinryoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoShinryoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoShinryoGaku1.JustifyFull = True
        Me.lblShahoShinryoGaku1.JustifyPaddingLeft = 1
        Me.lblShahoShinryoGaku1.JustifyPaddingRight = 1
        Me.lblShahoShinryoGaku1.Location = New System.Drawing.Point(1, 49)
        Me.lblShahoShinryoGaku1.Name = "lblShahoShinryoGaku1"
        Me.lblShahoShinryoGaku1.Size = New System.Drawing.Size(238, 46)
        Me.lblShahoShinryoGaku1.TabIndex = 1929
        Me.lblShahoShinryoGaku1.Text = "医業又は歯科医業に係る総収入金額"
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(408, 48)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine18.TabIndex = 1928
        Me.JalnorexLine18.TabStop = False
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 142)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine7.TabIndex = 1924
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 95)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine6.TabIndex = 1923
        Me.JalnorexLine6.TabStop = False
        Appearance119.TextHAlignAsString = "Center"
        Appearance119.TextVAlignAsString = "Middle"
        Me.lblShahoTitle.Appearance = Appearance119
        Me.lblShahoTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShahoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShahoTitle.Location = New System.Drawing.Point(1, 2)
        Me.lblShahoTitle.Name = "lblShahoTitle"
        Me.lblShahoTitle.Size = New System.Drawing.Size(813, 46)
        Me.lblShahoTitle.TabIndex = 2
        Me.lblShahoTitle.Text = "Ⅰ　社会保険診療報酬に係る損金算入に関する明細書"
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 48)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine5.TabIndex = 1922
        Me.JalnorexLine5.TabStop = False
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(239, 48)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine9.TabIndex = 1931
        Me.JalnorexLine9.TabStop = False
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(262, 48)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine10.TabIndex = 1933
        Me.JalnorexLine10.TabStop = False
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(646, 48)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine12.TabIndex = 1947
        Me.JalnorexLine12.TabStop = False
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(669, 48)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine13.TabIndex = 1949
        Me.JalnorexLine13.TabStop = False
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 283)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine15.TabIndex = 1964
        Me.JalnorexLine15.TabStop = False
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblKei)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogakuEn7)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogakuEn6)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogakuEn5)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogakuEn4)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogakuEn3)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine44)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine43)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine42)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine40)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKetteibi3)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKetteibi2)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKetteibi1)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblSonkinsannyugaku2)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogaku1)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblSonkinsannyugaku1)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoYakuinSimei2)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoYakuinSimei1)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine41)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine39)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine38)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine37)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblSonkinsannyugaku3)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine36)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKyuyogaku2)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoKetteibi4)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteiGyosekiRendoYakuinSimei3)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine4)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine33)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine34)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine35)
        Me.pnlTokuteiMeisai.Controls.Add(Me.lblTokuteigyosekiTitle)
        Me.pnlTokuteiMeisai.Controls.Add(Me.JalnorexLine80)
        Me.pnlTokuteiMeisai.Location = New System.Drawing.Point(0, 991)
        Me.pnlTokuteiMeisai.Name = "pnlTokuteiMeisai"
        Me.pnlTokuteiMeisai.Size = New System.Drawing.Size(815, 281)
        Me.pnlTokuteiMeisai.TabIndex = 14
    End Sub

End Class
