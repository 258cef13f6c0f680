Partial Public Class frmHtsC20
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()

        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance71 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance72 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance73 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance74 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance75 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance76 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        txtHeadKimatsuShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        txtHeadKimatsuShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtHeadKimatsuShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHeadKimatsuShihonKingaku.Location = New System.Drawing.Point(230, 9)
        Me.txtHeadKimatsuShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadKimatsuShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadKimatsuShihonKingaku.Name = "txtHeadKimatsuShihonKingaku"
        Me.txtHeadKimatsuShihonKingaku.ReadOnly = True
        txtHeadKimatsuShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKimatsuShihonKingaku.Size = New System.Drawing.Size(137, 21)
        txtHeadKimatsuShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKimatsuShihonKingaku.TabIndex = 0
        Me.txtHeadKimatsuShihonKingaku.TabStop = False
        txtHeadKimatsuShihonKingaku.Value = Nothing
        '
        'pnlHeadOld
        '
        Me.pnlHeadOld.Controls.Add(Me.lblShihonShutsushiKingaku2)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine149)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine148)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine147)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine146)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine145)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine144)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine143)
        Me.pnlHeadOld.Controls.Add(Me.JalnorexLine14)
        Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonKingaku1)
        Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonKingaku2)
        Me.pnlHeadOld.Controls.Add(Me.lblShihonShutsushiKingaku1)
        Me.pnlHeadOld.Controls.Add(Me.lblShihonTsumitateKingaku1)
        Me.pnlHeadOld.Controls.Add(Me.lblShihonTsumitateKingaku2)
        Me.pnlHeadOld.Controls.Add(Me.txtShihonShutsushiKingaku)
        Me.pnlHeadOld.Controls.Add(Me.txtShihonTsumitateKingaku)
        Me.pnlHeadOld.Controls.Add(Me.lblKimatsuShihonGokei)
        Me.pnlHeadOld.Controls.Add(Me.txtKimatsuShihonGokei)
        Me.pnlHeadOld.Location = New System.Drawing.Point(451, 145)
        Me.pnlHeadOld.Name = "pnlHeadOld"
        Me.pnlHeadOld.Size = New System.Drawing.Size(370, 63)
        Me.pnlHeadOld.TabIndex = 1956
        '
        'lblShihonShutsushiKingaku2
        '
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblShihonShutsushiKingaku2.Appearance = Appearance63
        Me.lblShihonShutsushiKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShutsushiKingaku2.JustifyFull = True
        Me.lblShihonShutsushiKingaku2.JustifyPaddingLeft = 10
        Me.lblShihonShutsushiKingaku2.JustifyPaddingRight = 10
        Me.lblShihonShutsushiKingaku2.Location = New System.Drawing.Point(30, 13)
        Me.lblShihonShutsushiKingaku2.Name = "lblShihonShutsushiKingaku2"
        Me.lblShihonShutsushiKingaku2.Size = New System.Drawing.Size(196, 12)
        Me.lblShihonShutsushiKingaku2.TabIndex = 1927
        Me.lblShihonShutsushiKingaku2.Text = "又は出資金額"
        '
        'JalnorexLine149
        '
        Me.JalnorexLine149.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine149.Location = New System.Drawing.Point(0, 73)
        Me.JalnorexLine149.Name = "JalnorexLine149"
        Me.JalnorexLine149.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine149.TabIndex = 1929
        Me.JalnorexLine149.TabStop = False
        '
        'JalnorexLine148
        '
        Me.JalnorexLine148.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine148.Location = New System.Drawing.Point(30, 49)
        Me.JalnorexLine148.Name = "JalnorexLine148"
        Me.JalnorexLine148.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine148.TabIndex = 1928
        Me.JalnorexLine148.TabStop = False
        '
        'JalnorexLine147
        '
        Me.JalnorexLine147.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine147.Location = New System.Drawing.Point(30, 25)
        Me.JalnorexLine147.Name = "JalnorexLine147"
        Me.JalnorexLine147.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine147.TabIndex = 1927
        Me.JalnorexLine147.TabStop = False
        '
        'JalnorexLine146
        '
        Me.JalnorexLine146.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine146.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine146.Name = "JalnorexLine146"
        Me.JalnorexLine146.Size = New System.Drawing.Size(370, 1)
        Me.JalnorexLine146.TabIndex = 1926
        Me.JalnorexLine146.TabStop = False
        '
        'JalnorexLine145
        '
        Me.JalnorexLine145.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine145.Location = New System.Drawing.Point(375, 0)
        Me.JalnorexLine145.Name = "JalnorexLine145"
        Me.JalnorexLine145.Size = New System.Drawing.Size(1, 72)
        Me.JalnorexLine145.TabIndex = 1925
        Me.JalnorexLine145.TabStop = False
        '
        'JalnorexLine144
        '
        Me.JalnorexLine144.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine144.Location = New System.Drawing.Point(226, 0)
        Me.JalnorexLine144.Name = "JalnorexLine144"
        Me.JalnorexLine144.Size = New System.Drawing.Size(1, 73)
        Me.JalnorexLine144.TabIndex = 1924
        Me.JalnorexLine144.TabStop = False
        '
        'JalnorexLine143
        '
        Me.JalnorexLine143.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine143.Location = New System.Drawing.Point(29, 0)
        Me.JalnorexLine143.Name = "JalnorexLine143"
        Me.JalnorexLine143.Size = New System.Drawing.Size(1, 73)
        Me.JalnorexLine143.TabIndex = 1923
        Me.JalnorexLine143.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 74)
        Me.JalnorexLine14.TabIndex = 1922
        Me.JalnorexLine14.TabStop = False
        '
        'lblKimatsuShihonKingaku1
        '
        Me.lblKimatsuShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonKingaku1.Location = New System.Drawing.Point(0, 2)
        Me.lblKimatsuShihonKingaku1.Name = "lblKimatsuShihonKingaku1"
        Me.lblKimatsuShihonKingaku1.Size = New System.Drawing.Size(13, 58)
        Me.lblKimatsuShihonKingaku1.TabIndex = 1922
        Me.lblKimatsuShihonKingaku1.Text = "期" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "末" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "現" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "在" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の"
        '
        'lblKimatsuShihonKingaku2
        '
        Me.lblKimatsuShihonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonKingaku2.Location = New System.Drawing.Point(13, 1)
        Me.lblKimatsuShihonKingaku2.Name = "lblKimatsuShihonKingaku2"
        Me.lblKimatsuShihonKingaku2.Size = New System.Drawing.Size(13, 72)
        Me.lblKimatsuShihonKingaku2.TabIndex = 1923
        Me.lblKimatsuShihonKingaku2.Text = "資" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        '
        'lblShihonShutsushiKingaku1
        '
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblShihonShutsushiKingaku1.Appearance = Appearance64
        Me.lblShihonShutsushiKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonShutsushiKingaku1.JustifyFull = True
        Me.lblShihonShutsushiKingaku1.JustifyPaddingLeft = 10
        Me.lblShihonShutsushiKingaku1.JustifyPaddingRight = 10
        Me.lblShihonShutsushiKingaku1.Location = New System.Drawing.Point(30, 2)
        Me.lblShihonShutsushiKingaku1.Name = "lblShihonShutsushiKingaku1"
        Me.lblShihonShutsushiKingaku1.Size = New System.Drawing.Size(196, 12)
        Me.lblShihonShutsushiKingaku1.TabIndex = 1920
        Me.lblShihonShutsushiKingaku1.Text = "資本の金額"
        '
        'lblShihonTsumitateKingaku1
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblShihonTsumitateKingaku1.Appearance = Appearance65
        Me.lblShihonTsumitateKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTsumitateKingaku1.JustifyFull = True
        Me.lblShihonTsumitateKingaku1.JustifyPaddingLeft = 10
        Me.lblShihonTsumitateKingaku1.JustifyPaddingRight = 10
        Me.lblShihonTsumitateKingaku1.Location = New System.Drawing.Point(30, 26)
        Me.lblShihonTsumitateKingaku1.Name = "lblShihonTsumitateKingaku1"
        Me.lblShihonTsumitateKingaku1.Size = New System.Drawing.Size(196, 12)
        Me.lblShihonTsumitateKingaku1.TabIndex = 1928
        Me.lblShihonTsumitateKingaku1.Text = "資本積立金額又は"
        '
        'lblShihonTsumitateKingaku2
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblShihonTsumitateKingaku2.Appearance = Appearance66
        Me.lblShihonTsumitateKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTsumitateKingaku2.JustifyFull = True
        Me.lblShihonTsumitateKingaku2.JustifyPaddingLeft = 10
        Me.lblShihonTsumitateKingaku2.JustifyPaddingRight = 10
        Me.lblShihonTsumitateKingaku2.Location = New System.Drawing.Point(29, 38)
        Me.lblShihonTsumitateKingaku2.Name = "lblShihonTsumitateKingaku2"
        Me.lblShihonTsumitateKingaku2.Size = New System.Drawing.Size(196, 12)
        Me.lblShihonTsumitateKingaku2.TabIndex = 1929
        Me.lblShihonTsumitateKingaku2.Text = "連結個別資本積立金"
        '
        'txtShihonShutsushiKingaku
        '
        txtShihonShutsushiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonShutsushiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShihonShutsushiKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonShutsushiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShihonShutsushiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShihonShutsushiKingaku.DisabledForeColor = System.Drawing.Color.Black
        txtShihonShutsushiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShihonShutsushiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShutsushiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShihonShutsushiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonShutsushiKingaku.Location = New System.Drawing.Point(230, 3)
        Me.txtShihonShutsushiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonShutsushiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonShutsushiKingaku.Name = "txtShihonShutsushiKingaku"
        Me.txtShihonShutsushiKingaku.ReadOnly = True
        txtShihonShutsushiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonShutsushiKingaku.Size = New System.Drawing.Size(137, 21)
        txtShihonShutsushiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonShutsushiKingaku.TabIndex = 0
        Me.txtShihonShutsushiKingaku.TabStop = False
        txtShihonShutsushiKingaku.Value = Nothing
        '
        'txtShihonTsumitateKingaku
        '
        txtShihonTsumitateKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihonTsumitateKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtShihonTsumitateKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihonTsumitateKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        txtShihonTsumitateKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtShihonTsumitateKingaku.DisabledForeColor = System.Drawing.Color.Black
        txtShihonTsumitateKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtShihonTsumitateKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTsumitateKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShihonTsumitateKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihonTsumitateKingaku.Location = New System.Drawing.Point(230, 27)
        Me.txtShihonTsumitateKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonTsumitateKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonTsumitateKingaku.Name = "txtShihonTsumitateKingaku"
        Me.txtShihonTsumitateKingaku.ReadOnly = True
        txtShihonTsumitateKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihonTsumitateKingaku.Size = New System.Drawing.Size(137, 21)
        txtShihonTsumitateKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonTsumitateKingaku.TabIndex = 0
        Me.txtShihonTsumitateKingaku.TabStop = False
        txtShihonTsumitateKingaku.Value = Nothing
        '
        'lblKimatsuShihonGokei
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblKimatsuShihonGokei.Appearance = Appearance67
        Me.lblKimatsuShihonGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuShihonGokei.JustifyFull = True
        Me.lblKimatsuShihonGokei.JustifyPaddingLeft = 10
        Me.lblKimatsuShihonGokei.JustifyPaddingRight = 10
        Me.lblKimatsuShihonGokei.Location = New System.Drawing.Point(30, 50)
        Me.lblKimatsuShihonGokei.Name = "lblKimatsuShihonGokei"
        Me.lblKimatsuShihonGokei.Size = New System.Drawing.Size(196, 23)
        Me.lblKimatsuShihonGokei.TabIndex = 1931
        Me.lblKimatsuShihonGokei.Text = "合計額"
        '
        'txtKimatsuShihonGokei
        '
        txtKimatsuShihonGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuShihonGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        txtKimatsuShihonGokei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKimatsuShihonGokei.Cursor = System.Windows.Forms.Cursors.IBeam
        txtKimatsuShihonGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        txtKimatsuShihonGokei.DisabledForeColor = System.Drawing.Color.Black
        txtKimatsuShihonGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        txtKimatsuShihonGokei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKimatsuShihonGokei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuShihonGokei.Location = New System.Drawing.Point(230, 51)
        Me.txtKimatsuShihonGokei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuShihonGokei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuShihonGokei.Name = "txtKimatsuShihonGokei"
        Me.txtKimatsuShihonGokei.ReadOnly = True
        txtKimatsuShihonGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuShihonGokei.Size = New System.Drawing.Size(137, 21)
        txtKimatsuShihonGokei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuShihonGokei.TabIndex = 0
        Me.txtKimatsuShihonGokei.TabStop = False
        txtKimatsuShihonGokei.Value = Nothing
        '
        'txtShozaiti2
        '
        txtShozaiti2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShozaiti2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShozaiti2.HighlightText = True
        Me.txtShozaiti2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShozaiti2.Location = New System.Drawing.Point(56, 96)
        Me.txtShozaiti2.MaxLength = 48
        Me.txtShozaiti2.Name = "txtShozaiti2"
        Me.txtShozaiti2.ReadOnly = True
        txtShozaiti2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShozaiti2.Size = New System.Drawing.Size(392, 21)
        Me.txtShozaiti2.TabIndex = 8
        txtShozaiti2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShozaiti1
        '
        txtShozaiti1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShozaiti1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtShozaiti1.HighlightText = True
        Me.txtShozaiti1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShozaiti1.Location = New System.Drawing.Point(56, 68)
        Me.txtShozaiti1.MaxLength = 48
        Me.txtShozaiti1.Name = "txtShozaiti1"
        Me.txtShozaiti1.ReadOnly = True
        txtShozaiti1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShozaiti1.Size = New System.Drawing.Size(392, 21)
        Me.txtShozaiti1.TabIndex = 7
        txtShozaiti1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine141
        '
        Me.JalnorexLine141.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine141.Location = New System.Drawing.Point(480, 183)
        Me.JalnorexLine141.Name = "JalnorexLine141"
        Me.JalnorexLine141.Size = New System.Drawing.Size(342, 1)
        Me.JalnorexLine141.TabIndex = 1926
        Me.JalnorexLine141.TabStop = False
        '
        'JalnorexLine140
        '
        Me.JalnorexLine140.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine140.Location = New System.Drawing.Point(481, 159)
        Me.JalnorexLine140.Name = "JalnorexLine140"
        Me.JalnorexLine140.Size = New System.Drawing.Size(341, 1)
        Me.JalnorexLine140.TabIndex = 1925
        Me.JalnorexLine140.TabStop = False
        '
        'JalnorexLine139
        '
        Me.JalnorexLine139.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine139.Location = New System.Drawing.Point(677, 146)
        Me.JalnorexLine139.Name = "JalnorexLine139"
        Me.JalnorexLine139.Size = New System.Drawing.Size(1, 61)
        Me.JalnorexLine139.TabIndex = 1924
        Me.JalnorexLine139.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine138.Location = New System.Drawing.Point(480, 146)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(1, 61)
        Me.JalnorexLine138.TabIndex = 1921
        Me.JalnorexLine138.TabStop = False
        '
        'txtJugyoShumoku
        '
        txtJugyoShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtJugyoShumoku.HighlightText = True
        Me.txtJugyoShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJugyoShumoku.Location = New System.Drawing.Point(558, 122)
        Me.txtJugyoShumoku.MaxLength = 32
        Me.txtJugyoShumoku.Name = "txtJugyoShumoku"
        Me.txtJugyoShumoku.ReadOnly = True
        txtJugyoShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJugyoShumoku.Size = New System.Drawing.Size(229, 21)
        Me.txtJugyoShumoku.TabIndex = 16
        txtJugyoShumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblJugyoShumoku
        '
        Appearance68.TextHAlignAsString = "Center"
        Appearance68.TextVAlignAsString = "Bottom"
        Me.lblJugyoShumoku.Appearance = Appearance68
        Me.lblJugyoShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoShumoku.JustifyFull = True
        Me.lblJugyoShumoku.JustifyPaddingLeft = 1
        Me.lblJugyoShumoku.JustifyPaddingRight = 1
        Me.lblJugyoShumoku.Location = New System.Drawing.Point(452, 120)
        Me.lblJugyoShumoku.Name = "lblJugyoShumoku"
        Me.lblJugyoShumoku.Size = New System.Drawing.Size(70, 21)
        Me.lblJugyoShumoku.TabIndex = 1915
        Me.lblJugyoShumoku.Text = "事業種目"
        '
        'lblShinkokuKiso1_1
        '
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblShinkokuKiso1_1.Appearance = Appearance69
        Me.lblShinkokuKiso1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuKiso1_1.JustifyFull = True
        Me.lblShinkokuKiso1_1.JustifyPaddingLeft = 1
        Me.lblShinkokuKiso1_1.JustifyPaddingRight = 1
        Me.lblShinkokuKiso1_1.Location = New System.Drawing.Point(452, 73)
        Me.lblShinkokuKiso1_1.Name = "lblShinkokuKiso1_1"
        Me.lblShinkokuKiso1_1.Size = New System.Drawing.Size(67, 15)
        Me.lblShinkokuKiso1_1.TabIndex = 1914
        Me.lblShinkokuKiso1_1.Text = "この申告"
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine135.Location = New System.Drawing.Point(522, 59)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 87)
        Me.JalnorexLine135.TabIndex = 1910
        Me.JalnorexLine135.TabStop = False
        '
        'lblyy
        '
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblyy.Appearance = Appearance70
        Me.lblyy.Enabled = False
        Me.lblyy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblyy.JustifyPaddingLeft = 10
        Me.lblyy.JustifyPaddingRight = 10
        Me.lblyy.Location = New System.Drawing.Point(756, 30)
        Me.lblyy.Name = "lblyy"
        Me.lblyy.Size = New System.Drawing.Size(13, 14)
        Me.lblyy.TabIndex = 1906
        Me.lblyy.Text = "年"
        '
        'lblmm
        '
        Appearance71.TextHAlignAsString = "Center"
        Appearance71.TextVAlignAsString = "Middle"
        Me.lblmm.Appearance = Appearance71
        Me.lblmm.Enabled = False
        Me.lblmm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblmm.JustifyPaddingLeft = 10
        Me.lblmm.JustifyPaddingRight = 10
        Me.lblmm.Location = New System.Drawing.Point(783, 30)
        Me.lblmm.Name = "lblmm"
        Me.lblmm.Size = New System.Drawing.Size(13, 14)
        Me.lblmm.TabIndex = 1904
        Me.lblmm.Text = "月"
        '
        'lbldd
        '
        Appearance72.TextHAlignAsString = "Center"
        Appearance72.TextVAlignAsString = "Middle"
        Me.lbldd.Appearance = Appearance72
        Me.lbldd.Enabled = False
        Me.lbldd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbldd.JustifyPaddingLeft = 10
        Me.lbldd.JustifyPaddingRight = 10
        Me.lbldd.Location = New System.Drawing.Point(810, 30)
        Me.lbldd.Name = "lbldd"
        Me.lbldd.Size = New System.Drawing.Size(13, 14)
        Me.lbldd.TabIndex = 1902
        Me.lbldd.Text = "日"
        '
        'lblShinkokuNengappi
        '
        Appearance73.TextHAlignAsString = "Center"
        Appearance73.TextVAlignAsString = "Middle"
        Me.lblShinkokuNengappi.Appearance = Appearance73
        Me.lblShinkokuNengappi.Enabled = False
        Me.lblShinkokuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokuNengappi.JustifyFull = True
        Me.lblShinkokuNengappi.JustifyPaddingLeft = 5
        Me.lblShinkokuNengappi.JustifyPaddingRight = 5
        Me.lblShinkokuNengappi.Location = New System.Drawing.Point(746, 6)
        Me.lblShinkokuNengappi.Name = "lblShinkokuNengappi"
        Me.lblShinkokuNengappi.Size = New System.Drawing.Size(74, 21)
        Me.lblShinkokuNengappi.TabIndex = 1899
        Me.lblShinkokuNengappi.Text = "申告年月日"
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine129.Location = New System.Drawing.Point(601, 2)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(1, 57)
        Me.JalnorexLine129.TabIndex = 1898
        Me.JalnorexLine129.TabStop = False
        '
        'lblDono
        '
        Appearance74.TextHAlignAsString = "Center"
        Appearance74.TextVAlignAsString = "Middle"
        Me.lblDono.Appearance = Appearance74
        Me.lblDono.AutoSize = True
        Me.lblDono.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDono.Location = New System.Drawing.Point(280, 10)
        Me.lblDono.Name = "lblDono"
        Me.lblDono.Size = New System.Drawing.Size(21, 17)
        Me.lblDono.TabIndex = 1823
        Me.lblDono.Text = "殿"
        '
        'txtKeiriSekininshaName
        '
        txtKeiriSekininshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        txtKeiriSekininshaName.HighlightText = True
        Me.txtKeiriSekininshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKeiriSekininshaName.Location = New System.Drawing.Point(288, 238)
        Me.txtKeiriSekininshaName.MaxLength = 30
        Me.txtKeiriSekininshaName.Name = "txtKeiriSekininshaName"
        Me.txtKeiriSekininshaName.ReadOnly = True
        txtKeiriSekininshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriSekininshaName.Size = New System.Drawing.Size(160, 21)
        Me.txtKeiriSekininshaName.TabIndex = 15
        txtKeiriSekininshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKeiriSekininshaName2
        '
        Appearance75.TextHAlignAsString = "Center"
        Appearance75.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaName2.Appearance = Appearance75
        Me.lblKeiriSekininshaName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaName2.JustifyFull = True
        Me.lblKeiriSekininshaName2.JustifyPaddingLeft = 1
        Me.lblKeiriSekininshaName2.JustifyPaddingRight = 1
        Me.lblKeiriSekininshaName2.Location = New System.Drawing.Point(222, 246)
        Me.lblKeiriSekininshaName2.Name = "lblKeiriSekininshaName2"
        Me.lblKeiriSekininshaName2.Size = New System.Drawing.Size(60, 15)
        Me.lblKeiriSekininshaName2.TabIndex = 1710
        Me.lblKeiriSekininshaName2.Text = "氏名"
        '
        'lblKeiriSekininshaName1
        '
        Appearance76.TextHAlignAsString = "Center"
        Appearance76.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaName1.Appearance = Appearance76
        Me.lblKeiriSekininshaName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaName1.JustifyFull = True
        Me.lblKeiriSekininshaName1.JustifyPaddingLeft = 1
        Me.lblKeiriSekininshaName1.JustifyPaddingRight = 1
        Me.lblKeiriSekininshaName1.Location = New System.Drawing.Point(222, 231)
        Me.lblKeiriSekininshaName1.Name = "lblKeiriSekininshaName1"
        Me.lblKeiriSekininshaName1.Size = New System.Drawing.Size(60, 15)
        Me.lblKeiriSekininshaName1.TabIndex = 1709
        Me.lblKeiriSekininshaName1.Text = "経理責任者"
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine122.LineWidth = 2
        Me.JalnorexLine122.Location = New System.Drawing.Point(1, 262)
        Me.JalnorexLine122.Name = "JalnorexLine122"
    End Sub

End Class
