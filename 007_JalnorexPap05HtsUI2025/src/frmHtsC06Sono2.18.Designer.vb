Imports Jalnorex.Pap05.Framework.UI
Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim Appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance222 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance223 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance224 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance225 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance227 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance228 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance229 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance230 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance231 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine159
        '
        Me.JalnorexLine159.Location = New System.Drawing.Point(358, 1299)
        Me.JalnorexLine159.Name = "JalnorexLine159"
        Me.JalnorexLine159.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine159.TabIndex = 2766
        Me.JalnorexLine159.TabStop = false
        '
        'RowNumber52Label
        '
        Me.RowNumber52Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RowNumber52Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.RowNumber52Label.IsEllipse = true
        Me.RowNumber52Label.Location = New System.Drawing.Point(110, 1306)
        Me.RowNumber52Label.Name = "RowNumber52Label"
        Me.RowNumber52Label.Size = New System.Drawing.Size(20, 20)
        Me.RowNumber52Label.TabIndex = 2767
        Me.RowNumber52Label.TabStop = false
        Me.RowNumber52Label.Text = "53"
        Me.RowNumber52Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuJigyoZeiGaku
        '
        Me.txtNofuJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNofuJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofuJigyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuJigyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNofuJigyoZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiGaku.Location = New System.Drawing.Point(392, 1306)
        Me.txtNofuJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuJigyoZeiGaku.Name = "txtNofuJigyoZeiGaku"
        Me.txtNofuJigyoZeiGaku.ReadOnly = true
        Me.txtNofuJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuJigyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiGaku.TabIndex = 2768
        Me.txtNofuJigyoZeiGaku.TabStop = false
        Me.txtNofuJigyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNofuJigyoZeiGaku.Value = Nothing
        '
        'lblNofuJigyoZeiGaku2
        '
        Me.lblNofuJigyoZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblNofuJigyoZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku2.IsEllipse = true
        Me.lblNofuJigyoZeiGaku2.Location = New System.Drawing.Point(293, 1315)
        Me.lblNofuJigyoZeiGaku2.Name = "lblNofuJigyoZeiGaku2"
        Me.lblNofuJigyoZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku2.TabIndex = 2770
        Me.lblNofuJigyoZeiGaku2.TabStop = false
        Me.lblNofuJigyoZeiGaku2.Text = "51"
        Me.lblNofuJigyoZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku4
        '
        Me.lblNofuJigyoZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblNofuJigyoZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku4.IsEllipse = true
        Me.lblNofuJigyoZeiGaku4.Location = New System.Drawing.Point(319, 1315)
        Me.lblNofuJigyoZeiGaku4.Name = "lblNofuJigyoZeiGaku4"
        Me.lblNofuJigyoZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku4.TabIndex = 2771
        Me.lblNofuJigyoZeiGaku4.TabStop = false
        Me.lblNofuJigyoZeiGaku4.Text = "52"
        Me.lblNofuJigyoZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku6
        '
        Me.lblNofuJigyoZeiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblNofuJigyoZeiGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku6.IsEllipse = true
        Me.lblNofuJigyoZeiGaku6.Location = New System.Drawing.Point(344, 1315)
        Me.lblNofuJigyoZeiGaku6.Name = "lblNofuJigyoZeiGaku6"
        Me.lblNofuJigyoZeiGaku6.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku6.TabIndex = 2772
        Me.lblNofuJigyoZeiGaku6.TabStop = false
        Me.lblNofuJigyoZeiGaku6.Text = "53"
        Me.lblNofuJigyoZeiGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku3
        '
        Appearance221.TextHAlignAsString = "Center"
        Appearance221.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiGaku3.Appearance = Appearance221
        Me.lblNofuJigyoZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblNofuJigyoZeiGaku3.Location = New System.Drawing.Point(306, 1316)
        Me.lblNofuJigyoZeiGaku3.Name = "lblNofuJigyoZeiGaku3"
        Me.lblNofuJigyoZeiGaku3.Size = New System.Drawing.Size(12, 10)
        Me.lblNofuJigyoZeiGaku3.TabIndex = 2774
        Me.lblNofuJigyoZeiGaku3.Text = "－"
        '
        'lblNofuJigyoZeiGaku5
        '
        Appearance222.TextHAlignAsString = "Center"
        Appearance222.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiGaku5.Appearance = Appearance222
        Me.lblNofuJigyoZeiGaku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiGaku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6!)
        Me.lblNofuJigyoZeiGaku5.Location = New System.Drawing.Point(331, 1316)
        Me.lblNofuJigyoZeiGaku5.Name = "lblNofuJigyoZeiGaku5"
        Me.lblNofuJigyoZeiGaku5.Size = New System.Drawing.Size(12, 10)
        Me.lblNofuJigyoZeiGaku5.TabIndex = 2773
        Me.lblNofuJigyoZeiGaku5.Text = "－"
        '
        'lblUchiwake53no1or2
        '
        Me.lblUchiwake53no1or2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.lblUchiwake53no1or2.JustifyFull = true
        Me.lblUchiwake53no1or2.Location = New System.Drawing.Point(51, 1335)
        Me.lblUchiwake53no1or2.Name = "lblUchiwake53no1or2"
        Me.lblUchiwake53no1or2.Size = New System.Drawing.Size(409, 12)
        Me.lblUchiwake53no1or2.TabIndex = 2775
        Me.lblUchiwake53no1or2.Text = "法第72条の2第1項第1号又は第2号に掲げる事業"
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine136.Location = New System.Drawing.Point(20, 1332)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine136.TabIndex = 2776
        Me.JalnorexLine136.TabStop = false
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine129.Location = New System.Drawing.Point(134, 1350)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine129.TabIndex = 2777
        Me.JalnorexLine129.TabStop = false
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine160.Location = New System.Drawing.Point(106, 1350)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine160.TabIndex = 2778
        Me.JalnorexLine160.TabStop = false
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine161.Location = New System.Drawing.Point(21, 1413)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine161.TabIndex = 2779
        Me.JalnorexLine161.TabStop = false
        '
        'JalnorexLine163
        '
        Me.JalnorexLine163.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine163.Location = New System.Drawing.Point(20, 1431)
        Me.JalnorexLine163.Name = "JalnorexLine163"
        Me.JalnorexLine163.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine163.TabIndex = 2781
        Me.JalnorexLine163.TabStop = false
        '
        'lblUchiwake53no3
        '
        Me.lblUchiwake53no3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.lblUchiwake53no3.JustifyFull = true
        Me.lblUchiwake53no3.Location = New System.Drawing.Point(51, 1416)
        Me.lblUchiwake53no3.Name = "lblUchiwake53no3"
        Me.lblUchiwake53no3.Size = New System.Drawing.Size(409, 12)
        Me.lblUchiwake53no3.TabIndex = 2782
        Me.lblUchiwake53no3.Text = "法第72条の2第1項第3号に掲げる事業"
        '
        'JalnorexLine162
        '
        Me.JalnorexLine162.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine162.Location = New System.Drawing.Point(387, 1350)
        Me.JalnorexLine162.Name = "JalnorexLine162"
        Me.JalnorexLine162.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine162.TabIndex = 2783
        Me.JalnorexLine162.TabStop = false
        '
        'JalnorexLine164
        '
        Me.JalnorexLine164.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine164.Location = New System.Drawing.Point(358, 1350)
        Me.JalnorexLine164.Name = "JalnorexLine164"
        Me.JalnorexLine164.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine164.TabIndex = 2784
        Me.JalnorexLine164.TabStop = false
        '
        'JalnorexLine165
        '
        Me.JalnorexLine165.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine165.Location = New System.Drawing.Point(253, 1350)
        Me.JalnorexLine165.Name = "JalnorexLine165"
        Me.JalnorexLine165.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine165.TabIndex = 2785
        Me.JalnorexLine165.TabStop = false
        '
        'lblD1NofuJigyoZeiShotokuwariGaku
        '
        Appearance223.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Appearance = Appearance223
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShotokuwariGaku.JustifyFull = true
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(24, 1355)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Name = "lblD1NofuJigyoZeiShotokuwariGaku"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.TabIndex = 2786
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'lblD1NofuJigyoZeiFukakachiGaku
        '
        Appearance224.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Appearance = Appearance224
        Me.lblD1NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiFukakachiGaku.JustifyFull = true
        Me.lblD1NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(257, 1355)
        Me.lblD1NofuJigyoZeiFukakachiGaku.Name = "lblD1NofuJigyoZeiFukakachiGaku"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD1NofuJigyoZeiFukakachiGaku.TabIndex = 2787
        Me.lblD1NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'ItemNumberLabel53
        '
        Me.ItemNumberLabel53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel53.IsEllipse = true
        Me.ItemNumberLabel53.Location = New System.Drawing.Point(363, 1306)
        Me.ItemNumberLabel53.Name = "ItemNumberLabel53"
        Me.ItemNumberLabel53.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel53.TabIndex = 2788
        Me.ItemNumberLabel53.TabStop = false
        Me.ItemNumberLabel53.Text = "54"
        Me.ItemNumberLabel53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel54
        '
        Me.ItemNumberLabel54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel54.IsEllipse = true
        Me.ItemNumberLabel54.Location = New System.Drawing.Point(110, 1356)
        Me.ItemNumberLabel54.Name = "ItemNumberLabel54"
        Me.ItemNumberLabel54.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel54.TabIndex = 2789
        Me.ItemNumberLabel54.TabStop = false
        Me.ItemNumberLabel54.Text = "55"
        Me.ItemNumberLabel54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1NofuJigyoZeiShotokuwariGaku
        '
        Me.txtD1NofuJigyoZeiShotokuwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtD1NofuJigyoZeiShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD1NofuJigyoZeiShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(140, 1356)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Name = "txtD1NofuJigyoZeiShotokuwariGaku"
        Me.txtD1NofuJigyoZeiShotokuwariGaku.ReadOnly = true
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.TabIndex = 58
        Me.txtD1NofuJigyoZeiShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Value = Nothing
        '
        'lblD1NofuJigyoZeiShihonGaku
        '
        Appearance225.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShihonGaku.Appearance = Appearance225
        Me.lblD1NofuJigyoZeiShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShihonGaku.JustifyFull = true
        Me.lblD1NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(24, 1387)
        Me.lblD1NofuJigyoZeiShihonGaku.Name = "lblD1NofuJigyoZeiShihonGaku"
        Me.lblD1NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD1NofuJigyoZeiShihonGaku.TabIndex = 2791
        Me.lblD1NofuJigyoZeiShihonGaku.Text = "資本割"
        '
        'lblD1NofuJigyoZeiShunyuGaku
        '
        Appearance226.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShunyuGaku.Appearance = Appearance226
        Me.lblD1NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShunyuGaku.JustifyFull = true
        Me.lblD1NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(257, 1387)
        Me.lblD1NofuJigyoZeiShunyuGaku.Name = "lblD1NofuJigyoZeiShunyuGaku"
        Me.lblD1NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD1NofuJigyoZeiShunyuGaku.TabIndex = 2792
        Me.lblD1NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'ItemNumberLabel56
        '
        Me.ItemNumberLabel56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel56.IsEllipse = true
        Me.ItemNumberLabel56.Location = New System.Drawing.Point(110, 1388)
        Me.ItemNumberLabel56.Name = "ItemNumberLabel56"
        Me.ItemNumberLabel56.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel56.TabIndex = 2793
        Me.ItemNumberLabel56.TabStop = false
        Me.ItemNumberLabel56.Text = "57"
        Me.ItemNumberLabel56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel55
        '
        Me.ItemNumberLabel55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel55.IsEllipse = true
        Me.ItemNumberLabel55.Location = New System.Drawing.Point(363, 1356)
        Me.ItemNumberLabel55.Name = "ItemNumberLabel55"
        Me.ItemNumberLabel55.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel55.TabIndex = 2794
        Me.ItemNumberLabel55.TabStop = false
        Me.ItemNumberLabel55.Text = "56"
        Me.ItemNumberLabel55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine166.Location = New System.Drawing.Point(21, 1463)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine166.TabIndex = 2795
        Me.JalnorexLine166.TabStop = false
        '
        'JalnorexLine169
        '
        Me.JalnorexLine169.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine169.Location = New System.Drawing.Point(387, 1432)
        Me.JalnorexLine169.Name = "JalnorexLine169"
        Me.JalnorexLine169.Size = New System.Drawing.Size(1, 353)
        Me.JalnorexLine169.TabIndex = 2796
        Me.JalnorexLine169.TabStop = false
        '
        'JalnorexLine170
        '
        Me.JalnorexLine170.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine170.Location = New System.Drawing.Point(358, 1432)
        Me.JalnorexLine170.Name = "JalnorexLine170"
        Me.JalnorexLine170.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine170.TabIndex = 2797
        Me.JalnorexLine170.TabStop = false
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine142.Location = New System.Drawing.Point(106, 1432)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine142.TabIndex = 2798
        Me.JalnorexLine142.TabStop = false
        '
        'JalnorexLine171
        '
        Me.JalnorexLine171.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine171.Location = New System.Drawing.Point(134, 1432)
        Me.JalnorexLine171.Name = "JalnorexLine171"
        Me.JalnorexLine171.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine171.TabIndex = 2799
        Me.JalnorexLine171.TabStop = false
        '
        'JalnorexLine184
        '
        Me.JalnorexLine184.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine184.Location = New System.Drawing.Point(2, 1495)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine184.TabIndex = 2800
        Me.JalnorexLine184.TabStop = false
        '
        'lblKingaku53Chukan1
        '
        Me.lblKingaku53Chukan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku53Chukan1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku53Chukan1.IsEllipse = true
        Me.lblKingaku53Chukan1.Location = New System.Drawing.Point(3, 1384)
        Me.lblKingaku53Chukan1.Name = "lblKingaku53Chukan1"
        Me.lblKingaku53Chukan1.Size = New System.Drawing.Size(16, 16)
        Me.lblKingaku53Chukan1.TabIndex = 2801
        Me.lblKingaku53Chukan1.TabStop = false
        Me.lblKingaku53Chukan1.Text = "54"
        Me.lblKingaku53Chukan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku53Chukan2
        '
        Appearance227.TextHAlignAsString = "Center"
        Appearance227.TextVAlignAsString = "Middle"
        Me.lblKingaku53Chukan2.Appearance = Appearance227
        Me.lblKingaku53Chukan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku53Chukan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku53Chukan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!)
        Me.lblKingaku53Chukan2.Location = New System.Drawing.Point(2, 1404)
        Me.lblKingaku53Chukan2.Name = "lblKingaku53Chukan2"
        Me.lblKingaku53Chukan2.Size = New System.Drawing.Size(19, 34)
        Me.lblKingaku53Chukan2.TabIndex = 2802
        Me.lblKingaku53Chukan2.Text = "の内訳"
        '
        'txtD3NofuJigyoZeiShotokuwariGaku
        '
        Me.txtD3NofuJigyoZeiShotokuwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtD3NofuJigyoZeiShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(140, 1438)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Name = "txtD3NofuJigyoZeiShotokuwariGaku"
        Me.txtD3NofuJigyoZeiShotokuwariGaku.ReadOnly = true
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TabIndex = 61
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Value = Nothing
        '
        'lblD3NofuJigyoZeiShotokuwariGaku
        '
        Appearance228.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Appearance = Appearance228
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShotokuwariGaku.JustifyFull = true
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(24, 1437)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Name = "lblD3NofuJigyoZeiShotokuwariGaku"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.TabIndex = 2810
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'lblD3NofuJigyoZeiShihonGaku
        '
        Appearance229.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShihonGaku.Appearance = Appearance229
        Me.lblD3NofuJigyoZeiShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShihonGaku.JustifyFull = true
        Me.lblD3NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(24, 1469)
        Me.lblD3NofuJigyoZeiShihonGaku.Name = "lblD3NofuJigyoZeiShihonGaku"
        Me.lblD3NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD3NofuJigyoZeiShihonGaku.TabIndex = 2811
        Me.lblD3NofuJigyoZeiShihonGaku.Text = "資本割"
        '
        'lblD3NofuJigyoZeiShunyuGaku
        '
        Appearance230.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShunyuGaku.Appearance = Appearance230
        Me.lblD3NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShunyuGaku.JustifyFull = true
        Me.lblD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(257, 1469)
        Me.lblD3NofuJigyoZeiShunyuGaku.Name = "lblD3NofuJigyoZeiShunyuGaku"
        Me.lblD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD3NofuJigyoZeiShunyuGaku.TabIndex = 2812
        Me.lblD3NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'lblD3NofuJigyoZeiFukakachiGaku
        '
        Appearance231.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Appearance = Appearance231
        Me.lblD3NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiFukakachiGaku.JustifyFull = true
        Me.lblD3NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(257, 1437)
        Me.lblD3NofuJigyoZeiFukakachiGaku.Name = "lblD3NofuJigyoZeiFukakachiGaku"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD3NofuJigyoZeiFukakachiGaku.TabIndex = 2813
        Me.lblD3NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'ItemNumberLabel57
        '
        Me.ItemNumberLabel57.Enabled = false
        Me.ItemNumberLabel57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel57.IsEllipse = true
        Me.ItemNumberLabel57.Location = New System.Drawing.Point(363, 1388)
        Me.ItemNumberLabel57.Name = "ItemNumberLabel57"
        Me.ItemNumberLabel57.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel57.TabIndex = 2814
        Me.ItemNumberLabel57.TabStop = false
        Me.ItemNumberLabel57.Text = "58"
        Me.ItemNumberLabel57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel58
        '
        Me.ItemNumberLabel58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel58.IsEllipse = true
        Me.ItemNumberLabel58.Location = New System.Drawing.Point(110, 1438)
        Me.ItemNumberLabel58.Name = "ItemNumberLabel58"
        Me.ItemNumberLabel58.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel58.TabIndex = 2815
        Me.ItemNumberLabel58.TabStop = false
        Me.ItemNumberLabel58.Text = "59"
        Me.ItemNumberLabel58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel59
        '
        Me.ItemNumberLabel59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel59.IsEllipse = true
        Me.ItemNumberLabel59.Location = New System.Drawing.Point(363, 1438)
        Me.ItemNumberLabel59.Name = "ItemNumberLabel59"
        Me.ItemNumberLabel59.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel59.TabIndex = 2816
        Me.ItemNumberLabel59.TabStop = false
        Me.ItemNumberLabel59.Text = "60"
        Me.ItemNumberLabel59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel60
        '
        Me.ItemNumberLabel60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel60.IsEllipse = true
        Me.ItemNumberLabel60.Location = New System.Drawing.Point(110, 1470)
        Me.ItemNumberLabel60.Name = "ItemNumberLabel60"
        Me.ItemNumberLabel60.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel60.TabIndex = 2817
        Me.ItemNumberLabel60.TabStop = false
        Me.ItemNumberLabel60.Text = "61"
        Me.ItemNumberLabel60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD3NofuJigyoZeiShunyuGaku
        '
        Me.txtD3NofuJigyoZeiShunyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtD3NofuJigyoZeiShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD3NofuJigyoZeiShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!)
        Me.txtD3NofuJigyoZeiShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(392, 1470)
        Me.txtD3NofuJigyoZeiShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    End Sub

End Class
