Partial Class frmHtsB14x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance182 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance183 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance184 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance185 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance186 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance187 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblOtherSonkinFusannyuGaku2
        '
        Me.lblOtherSonkinFusannyuGaku2.Text = "(20)-((9)又は(13))-(17)-(18)"
        '
        'lblOtherSonkinFusannyuGaku1
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuGaku1.Appearance = Appearance165
        Me.lblOtherSonkinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuGaku1.JustifyFull = True
        Me.lblOtherSonkinFusannyuGaku1.JustifyPaddingLeft = 5
        Me.lblOtherSonkinFusannyuGaku1.JustifyPaddingRight = 5
        Me.lblOtherSonkinFusannyuGaku1.Location = New System.Drawing.Point(21, 981)
        Me.lblOtherSonkinFusannyuGaku1.Name = "lblOtherSonkinFusannyuGaku1"
        Me.lblOtherSonkinFusannyuGaku1.Size = New System.Drawing.Size(230, 18)
        Me.lblOtherSonkinFusannyuGaku1.TabIndex = 113
        Me.lblOtherSonkinFusannyuGaku1.Text = "同上のうち損金の額に算入されない金額"
        '
        'lblOtherSonkinFusannyuGakuNo18
        '
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinFusannyuGakuNo18.Appearance = Appearance166
        Me.lblOtherSonkinFusannyuGakuNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinFusannyuGakuNo18.Location = New System.Drawing.Point(252, 981)
        Me.lblOtherSonkinFusannyuGakuNo18.Name = "lblOtherSonkinFusannyuGakuNo18"
        Me.lblOtherSonkinFusannyuGakuNo18.Size = New System.Drawing.Size(18, 37)
        Me.lblOtherSonkinFusannyuGakuNo18.TabIndex = 115
        Me.lblOtherSonkinFusannyuGakuNo18.Text = "21"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical2
        Me.JalnorexLine42.Location = New System.Drawing.Point(20, 980)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine42.TabIndex = 957
        Me.JalnorexLine42.TabStop = False
        '
        'lblSonkinFusannyugaku
        '
        Appearance167.TextHAlignAsString = "Center"
        Me.lblSonkinFusannyugaku.Appearance = Appearance167
        Me.lblSonkinFusannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinFusannyugaku.Location = New System.Drawing.Point(5, 981)
        Me.lblSonkinFusannyugaku.Name = "lblSonkinFusannyugaku"
        Me.lblSonkinFusannyugaku.Size = New System.Drawing.Size(13, 163)
        Me.lblSonkinFusannyugaku.TabIndex = 112
        Me.lblSonkinFusannyugaku.Text = vbCrLf & "損" & vbCrLf & vbCrLf & "金" & vbCrLf & vbCrLf & "不" & vbCrLf & vbCrLf & "算" & vbCrLf & vbCrLf & "入" & vbCrLf & vbCrLf & "額" & vbCrLf & ""
        '
        'txtOtherKokugaiIgaiKifuGaku
        '
        Me.txtOtherKokugaiIgaiKifuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKokugaiIgaiKifuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherKokugaiIgaiKifuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.PromptClear
        Me.txtOtherKokugaiIgaiKifuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherKokugaiIgaiKifuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherKokugaiIgaiKifuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherKokugaiIgaiKifuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherKokugaiIgaiKifuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKokugaiIgaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherKokugaiIgaiKifuGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherKokugaiIgaiKifuGaku.Location = New System.Drawing.Point(272, 950)
        Me.txtOtherKokugaiIgaiKifuGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherKokugaiIgaiKifuGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherKokugaiIgaiKifuGaku.Name = "txtOtherKokugaiIgaiKifuGaku"
        Me.txtOtherKokugaiIgaiKifuGaku.ReadOnly = True
        Me.txtOtherKokugaiIgaiKifuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherKokugaiIgaiKifuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherKokugaiIgaiKifuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherKokugaiIgaiKifuGaku.TabIndex = 24
        Me.txtOtherKokugaiIgaiKifuGaku.TabStop = False
        Me.txtOtherKokugaiIgaiKifuGaku.Value = Nothing
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(2, 980)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine41.TabIndex = 951
        Me.JalnorexLine41.TabStop = False
        '
        'lblOtherKokugaiIgaiKifuGaku2
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblOtherKokugaiIgaiKifuGaku2.Appearance = Appearance168
        Me.lblOtherKokugaiIgaiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKokugaiIgaiKifuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherKokugaiIgaiKifuGaku2.JustifyPaddingRight = 5
        Me.lblOtherKokugaiIgaiKifuGaku2.Location = New System.Drawing.Point(3, 960)
        Me.lblOtherKokugaiIgaiKifuGaku2.Name = "lblOtherKokugaiIgaiKifuGaku2"
        Me.lblOtherKokugaiIgaiKifuGaku2.Size = New System.Drawing.Size(248, 20)
        Me.lblOtherKokugaiIgaiKifuGaku2.TabIndex = 109
        Me.lblOtherKokugaiIgaiKifuGaku2.Text = "(4)-(19)"
        '
        'lblOtherKokugaiIgaiKifuGaku1
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblOtherKokugaiIgaiKifuGaku1.Appearance = Appearance169
        Me.lblOtherKokugaiIgaiKifuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKokugaiIgaiKifuGaku1.JustifyFull = True
        Me.lblOtherKokugaiIgaiKifuGaku1.JustifyPaddingLeft = 1
        Me.lblOtherKokugaiIgaiKifuGaku1.JustifyPaddingRight = 1
        Me.lblOtherKokugaiIgaiKifuGaku1.Location = New System.Drawing.Point(3, 942)
        Me.lblOtherKokugaiIgaiKifuGaku1.Name = "lblOtherKokugaiIgaiKifuGaku1"
        Me.lblOtherKokugaiIgaiKifuGaku1.Size = New System.Drawing.Size(248, 20)
        Me.lblOtherKokugaiIgaiKifuGaku1.TabIndex = 108
        Me.lblOtherKokugaiIgaiKifuGaku1.Text = "(4)の寄附金額のうち同上の寄附金以外の寄附金額"
        '
        'lblOtherKokugaiIgaiKifuGakuNo17
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Appearance = Appearance170
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Location = New System.Drawing.Point(252, 940)
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Name = "lblOtherKokugaiIgaiKifuGakuNo17"
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherKokugaiIgaiKifuGakuNo17.TabIndex = 110
        Me.lblOtherKokugaiIgaiKifuGakuNo17.Text = "20"
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(2, 939)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine40.TabIndex = 945
        Me.JalnorexLine40.TabStop = False
        '
        'lblOtherKokugaiKifuGaku
        '
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblOtherKokugaiKifuGaku.Appearance = Appearance171
        Me.lblOtherKokugaiKifuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKokugaiKifuGaku.JustifyPaddingLeft = 5
        Me.lblOtherKokugaiKifuGaku.JustifyPaddingRight = 5
        Me.lblOtherKokugaiKifuGaku.Location = New System.Drawing.Point(9, 901)
        Me.lblOtherKokugaiKifuGaku.Name = "lblOtherKokugaiKifuGaku"
        Me.lblOtherKokugaiKifuGaku.Size = New System.Drawing.Size(242, 40)
        Me.lblOtherKokugaiKifuGaku.TabIndex = 106
        Me.lblOtherKokugaiKifuGaku.Text = "国外関連者に対する寄附金額及び" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本店等に対する内部寄附金額"
        '
        'lblOtherKokugaiKifuGakuNo16
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblOtherKokugaiKifuGakuNo16.Appearance = Appearance172
        Me.lblOtherKokugaiKifuGakuNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherKokugaiKifuGakuNo16.Location = New System.Drawing.Point(252, 899)
        Me.lblOtherKokugaiKifuGakuNo16.Name = "lblOtherKokugaiKifuGakuNo16"
        Me.lblOtherKokugaiKifuGakuNo16.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherKokugaiKifuGakuNo16.TabIndex = 107
        Me.lblOtherKokugaiKifuGakuNo16.Text = "19"
        '
        'txtOtherShiteiKifuGaku2
        '
        Me.txtOtherShiteiKifuGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShiteiKifuGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShiteiKifuGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.PromptClear
        Me.txtOtherShiteiKifuGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShiteiKifuGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShiteiKifuGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShiteiKifuGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShiteiKifuGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShiteiKifuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShiteiKifuGaku2.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShiteiKifuGaku2.Location = New System.Drawing.Point(272, 868)
        Me.txtOtherShiteiKifuGaku2.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShiteiKifuGaku2.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShiteiKifuGaku2.Name = "txtOtherShiteiKifuGaku2"
        Me.txtOtherShiteiKifuGaku2.ReadOnly = True
        Me.txtOtherShiteiKifuGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShiteiKifuGaku2.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShiteiKifuGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShiteiKifuGaku2.TabIndex = 23
        Me.txtOtherShiteiKifuGaku2.TabStop = False
        Me.txtOtherShiteiKifuGaku2.Value = Nothing
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 898)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine39.TabIndex = 940
        Me.JalnorexLine39.TabStop = False
        '
        'lblOtherShiteiKifuGaku22
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblOtherShiteiKifuGaku22.Appearance = Appearance173
        Me.lblOtherShiteiKifuGaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShiteiKifuGaku22.JustifyPaddingLeft = 5
        Me.lblOtherShiteiKifuGaku22.JustifyPaddingRight = 5
        Me.lblOtherShiteiKifuGaku22.Location = New System.Drawing.Point(3, 878)
        Me.lblOtherShiteiKifuGaku22.Name = "lblOtherShiteiKifuGaku22"
        Me.lblOtherShiteiKifuGaku22.Size = New System.Drawing.Size(248, 20)
        Me.lblOtherShiteiKifuGaku22.TabIndex = 103
        Me.lblOtherShiteiKifuGaku22.Text = "(1)"
        '
        'lblOtherShiteiKifuGaku21
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblOtherShiteiKifuGaku21.Appearance = Appearance174
        Me.lblOtherShiteiKifuGaku21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShiteiKifuGaku21.JustifyFull = True
        Me.lblOtherShiteiKifuGaku21.JustifyPaddingLeft = 5
        Me.lblOtherShiteiKifuGaku21.JustifyPaddingRight = 5
        Me.lblOtherShiteiKifuGaku21.Location = New System.Drawing.Point(3, 860)
        Me.lblOtherShiteiKifuGaku21.Name = "lblOtherShiteiKifuGaku21"
        Me.lblOtherShiteiKifuGaku21.Size = New System.Drawing.Size(248, 20)
        Me.lblOtherShiteiKifuGaku21.TabIndex = 102
        Me.lblOtherShiteiKifuGaku21.Text = "指定寄附金等の金額"
        '
        'lblOtherShiteiKifuGaku2No15
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblOtherShiteiKifuGaku2No15.Appearance = Appearance175
        Me.lblOtherShiteiKifuGaku2No15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShiteiKifuGaku2No15.Location = New System.Drawing.Point(252, 858)
        Me.lblOtherShiteiKifuGaku2No15.Name = "lblOtherShiteiKifuGaku2No15"
        Me.lblOtherShiteiKifuGaku2No15.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShiteiKifuGaku2No15.TabIndex = 104
        Me.lblOtherShiteiKifuGaku2No15.Text = "18"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(2, 857)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine38.TabIndex = 934
        Me.JalnorexLine38.TabStop = False
        '
        'lblOtherSonkinSannyuGaku2
        '
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuGaku2.Appearance = Appearance176
        Me.lblOtherSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!)
        Me.lblOtherSonkinSannyuGaku2.JustifyFull = True
        Me.lblOtherSonkinSannyuGaku2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinSannyuGaku2.JustifyPaddingRight = 5
        Me.lblOtherSonkinSannyuGaku2.Location = New System.Drawing.Point(3, 837)
        Me.lblOtherSonkinSannyuGaku2.Name = "lblOtherSonkinSannyuGaku2"
        Me.lblOtherSonkinSannyuGaku2.Size = New System.Drawing.Size(248, 13)
        Me.lblOtherSonkinSannyuGaku2.TabIndex = 98
        Me.lblOtherSonkinSannyuGaku2.Text = "((2)と((14)又は(16))のうち少ない金額）"
        '
        'lblOtherSonkinSannyuGaku1
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuGaku1.Appearance = Appearance177
        Me.lblOtherSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.5!)
        Me.lblOtherSonkinSannyuGaku1.JustifyFull = True
        Me.lblOtherSonkinSannyuGaku1.JustifyPaddingLeft = 1
        Me.lblOtherSonkinSannyuGaku1.JustifyPaddingRight = 1
        Me.lblOtherSonkinSannyuGaku1.Location = New System.Drawing.Point(3, 824)
        Me.lblOtherSonkinSannyuGaku1.Name = "lblOtherSonkinSannyuGaku1"
        Me.lblOtherSonkinSannyuGaku1.Size = New System.Drawing.Size(248, 13)
        Me.lblOtherSonkinSannyuGaku1.TabIndex = 97
        Me.lblOtherSonkinSannyuGaku1.Text = "特定公益増進法人等に対する寄附金の損金算入額"
        '
        'lblOtherSonkinSannyuGakuNo14
        '
        Appearance178.TextHAlignAsString = "Center"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuGakuNo14.Appearance = Appearance178
        Me.lblOtherSonkinSannyuGakuNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinSannyuGakuNo14.Location = New System.Drawing.Point(252, 817)
        Me.lblOtherSonkinSannyuGakuNo14.Name = "lblOtherSonkinSannyuGakuNo14"
        Me.lblOtherSonkinSannyuGakuNo14.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherSonkinSannyuGakuNo14.TabIndex = 100
        Me.lblOtherSonkinSannyuGakuNo14.Text = "17"
        '
        'lblOtherSonkinSannyuLimitGaku3
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuLimitGaku3.Appearance = Appearance179
        Me.lblOtherSonkinSannyuLimitGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinSannyuLimitGaku3.JustifyPaddingLeft = 1
        Me.lblOtherSonkinSannyuLimitGaku3.JustifyPaddingRight = 1
        Me.lblOtherSonkinSannyuLimitGaku3.Location = New System.Drawing.Point(162, 613)
        Me.lblOtherSonkinSannyuLimitGaku3.Name = "lblOtherSonkinSannyuLimitGaku3"
        Me.lblOtherSonkinSannyuLimitGaku3.Size = New System.Drawing.Size(17, 13)
        Me.lblOtherSonkinSannyuLimitGaku3.TabIndex = 92
        Me.lblOtherSonkinSannyuLimitGaku3.Text = "1"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(156, 626)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(28, 1)
        Me.JalnorexLine35.TabIndex = 93
        Me.JalnorexLine35.TabStop = False
        '
        'lblOtherSonkinSannyuLimitGakuNo13
        '
        Appearance180.TextHAlignAsString = "Center"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuLimitGakuNo13.Appearance = Appearance180
        Me.lblOtherSonkinSannyuLimitGakuNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinSannyuLimitGakuNo13.Location = New System.Drawing.Point(252, 600)
        Me.lblOtherSonkinSannyuLimitGakuNo13.Name = "lblOtherSonkinSannyuLimitGakuNo13"
        Me.lblOtherSonkinSannyuLimitGakuNo13.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherSonkinSannyuLimitGakuNo13.TabIndex = 95
        Me.lblOtherSonkinSannyuLimitGakuNo13.Text = "13"
        '
        'txtOtherSonkinSannyuLimitGaku
        '
        Me.txtOtherSonkinSannyuLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinSannyuLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSonkinSannyuLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.PromptClear
        Me.txtOtherSonkinSannyuLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherSonkinSannyuLimitGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherSonkinSannyuLimitGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherSonkinSannyuLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinSannyuLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinSannyuLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSonkinSannyuLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherSonkinSannyuLimitGaku.Location = New System.Drawing.Point(272, 610)
        Me.txtOtherSonkinSannyuLimitGaku.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherSonkinSannyuLimitGaku.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherSonkinSannyuLimitGaku.Name = "txtOtherSonkinSannyuLimitGaku"
        Me.txtOtherSonkinSannyuLimitGaku.ReadOnly = True
        Me.txtOtherSonkinSannyuLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSonkinSannyuLimitGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherSonkinSannyuLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSonkinSannyuLimitGaku.TabIndex = 21
        Me.txtOtherSonkinSannyuLimitGaku.TabStop = False
        Me.txtOtherSonkinSannyuLimitGaku.Value = Nothing
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 648)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(408, 1)
        Me.JalnorexLine37.TabIndex = 926
        Me.JalnorexLine37.TabStop = False
        '
        'lblOtherSonkinSannyuLimitGaku2
        '
        Appearance181.TextHAlignAsString = "Center"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblOtherSonkinSannyuLimitGaku2.Appearance = Appearance181
        Me.lblOtherSonkinSannyuLimitGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherSonkinSannyuLimitGaku2.JustifyPaddingLeft = 5
        Me.lblOtherSonkinSannyuLimitGaku2.JustifyPaddingRight = 5
        Me.lblOtherSonkinSannyuLimitGaku2.Location = New System.Drawing.Point(21, 618)
        Me.lblOtherSonkinSannyuLimitGaku2.Name = "lblOtherSonkinSannyuLimitGaku2"
        Me.lblOtherSonkinSannyuLimitGaku2.Size = New System.Drawing.Size(195, 20)
        Me.lblOtherSonkinSannyuLimitGaku2.TabIndex = 91
        Me.lblOtherSonkinSannyuLimitGaku2.Text = "((9)+(12))×"
        '
        'lblOtherShihonTukiAmbunGakuSub3
        '
        Appearance182.TextHAlignAsString = "Center"
        Appearance182.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuSub3.Appearance = Appearance182
        Me.lblOtherShihonTukiAmbunGakuSub3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGakuSub3.JustifyPaddingLeft = 1
        Me.lblOtherShihonTukiAmbunGakuSub3.JustifyPaddingRight = 1
        Me.lblOtherShihonTukiAmbunGakuSub3.Location = New System.Drawing.Point(117, 571)
        Me.lblOtherShihonTukiAmbunGakuSub3.Name = "lblOtherShihonTukiAmbunGakuSub3"
        Me.lblOtherShihonTukiAmbunGakuSub3.Size = New System.Drawing.Size(36, 14)
        Me.lblOtherShihonTukiAmbunGakuSub3.TabIndex = 87
        Me.lblOtherShihonTukiAmbunGakuSub3.Text = "1,000"
        '
        'lblOtherShihonTukiAmbunGakuSub2
        '
        Appearance183.TextHAlignAsString = "Center"
        Appearance183.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuSub2.Appearance = Appearance183
        Me.lblOtherShihonTukiAmbunGakuSub2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGakuSub2.JustifyPaddingLeft = 1
        Me.lblOtherShihonTukiAmbunGakuSub2.JustifyPaddingRight = 1
        Me.lblOtherShihonTukiAmbunGakuSub2.Location = New System.Drawing.Point(125, 553)
        Me.lblOtherShihonTukiAmbunGakuSub2.Name = "lblOtherShihonTukiAmbunGakuSub2"
        Me.lblOtherShihonTukiAmbunGakuSub2.Size = New System.Drawing.Size(23, 14)
        Me.lblOtherShihonTukiAmbunGakuSub2.TabIndex = 85
        Me.lblOtherShihonTukiAmbunGakuSub2.Text = "2.5"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(118, 568)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(34, 1)
        Me.JalnorexLine33.TabIndex = 86
        Me.JalnorexLine33.TabStop = False
        '
        'txtOtherShihonTukiAmbunGakuSub
        '
        Me.txtOtherShihonTukiAmbunGakuSub.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGakuSub.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherShihonTukiAmbunGakuSub.ClearAction = GrapeCity.Win.Input.ClearAction.PromptClear
        Me.txtOtherShihonTukiAmbunGakuSub.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherShihonTukiAmbunGakuSub.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherShihonTukiAmbunGakuSub.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherShihonTukiAmbunGakuSub.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonTukiAmbunGakuSub.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGakuSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherShihonTukiAmbunGakuSub.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherShihonTukiAmbunGakuSub.Location = New System.Drawing.Point(272, 557)
        Me.txtOtherShihonTukiAmbunGakuSub.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtOtherShihonTukiAmbunGakuSub.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtOtherShihonTukiAmbunGakuSub.Name = "txtOtherShihonTukiAmbunGakuSub"
        Me.txtOtherShihonTukiAmbunGakuSub.ReadOnly = True
        Me.txtOtherShihonTukiAmbunGakuSub.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.UpdateCalculateValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherShihonTukiAmbunGakuSub.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherShihonTukiAmbunGakuSub.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.RightInside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherShihonTukiAmbunGakuSub.TabIndex = 20
        Me.txtOtherShihonTukiAmbunGakuSub.TabStop = False
        Me.txtOtherShihonTukiAmbunGakuSub.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(21, 592)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(390, 1)
        Me.JalnorexLine34.TabIndex = 919
        Me.JalnorexLine34.TabStop = False
        '
        'lblOtherShihonTukiAmbunGakuSub1
        '
        Appearance184.TextHAlignAsString = "Center"
        Appearance184.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuSub1.Appearance = Appearance184
        Me.lblOtherShihonTukiAmbunGakuSub1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGakuSub1.JustifyFull = True
        Me.lblOtherShihonTukiAmbunGakuSub1.JustifyPaddingLeft = 5
        Me.lblOtherShihonTukiAmbunGakuSub1.JustifyPaddingRight = 5
        Me.lblOtherShihonTukiAmbunGakuSub1.Location = New System.Drawing.Point(21, 548)
        Me.lblOtherShihonTukiAmbunGakuSub1.Name = "lblOtherShihonTukiAmbunGakuSub1"
        Me.lblOtherShihonTukiAmbunGakuSub1.Size = New System.Drawing.Size(230, 40)
        Me.lblOtherShihonTukiAmbunGakuSub1.TabIndex = 84
        Me.lblOtherShihonTukiAmbunGakuSub1.Text = "同上の　　　相当額"
        '
        'lblOtherShihonTukiAmbunGakuSubNo12
        '
        Appearance185.TextHAlignAsString = "Center"
        Appearance185.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Appearance = Appearance185
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Location = New System.Drawing.Point(252, 547)
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Name = "lblOtherShihonTukiAmbunGakuSubNo12"
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Size = New System.Drawing.Size(18, 40)
        Me.lblOtherShihonTukiAmbunGakuSubNo12.TabIndex = 88
        Me.lblOtherShihonTukiAmbunGakuSubNo12.Text = "12"
        '
        'lblOtherShihonTukiAmbunGaku3
        '
        Appearance186.TextHAlignAsString = "Center"
        Appearance186.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGaku3.Appearance = Appearance186
        Me.lblOtherShihonTukiAmbunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGaku3.JustifyPaddingLeft = 1
        Me.lblOtherShihonTukiAmbunGaku3.JustifyPaddingRight = 1
        Me.lblOtherShihonTukiAmbunGaku3.Location = New System.Drawing.Point(157, 523)
        Me.lblOtherShihonTukiAmbunGaku3.Name = "lblOtherShihonTukiAmbunGaku3"
        Me.lblOtherShihonTukiAmbunGaku3.Size = New System.Drawing.Size(17, 14)
        Me.lblOtherShihonTukiAmbunGaku3.TabIndex = 82
        Me.lblOtherShihonTukiAmbunGaku3.Text = "12"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(152, 522)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(28, 1)
        Me.JalnorexLine32.TabIndex = 83
        Me.JalnorexLine32.TabStop = False
        '
        'lblOtherShihonTukiAmbunGakuNo11
        '
        Appearance187.TextHAlignAsString = "Center"
        Appearance187.TextVAlignAsString = "Middle"
        Me.lblOtherShihonTukiAmbunGakuNo11.Appearance = Appearance187
        Me.lblOtherShihonTukiAmbunGakuNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherShihonTukiAmbunGakuNo11.Location = New System.Drawing.Point(252, 493)
        Me.lblOtherShihonTukiAmbunGakuNo11.Name = "lblOtherShihonTukiAmbunGakuNo11"
        Me.lblOtherShihonTukiAmbunGakuNo11.Size = New System.Drawing.Size(18, 34)
        Me.lblOtherShihonTukiAmbunGakuNo11.TabIndex = 79
        Me.lblOtherShihonTukiAmbunGakuNo11.Text = "11"
        '
        'txtOtherShihonTukiAmbunGaku
        '
        Me.txtOtherShihonTukiAmbunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
