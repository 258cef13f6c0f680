Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' InitializeComponent メソッド
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()

        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtSozeiJigyoZeiKojoGaku
        '
        Me.txtSozeiJigyoZeiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiJigyoZeiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJigyoZeiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJigyoZeiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiJigyoZeiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiJigyoZeiKojoGaku.Location = New System.Drawing.Point(140, 1306)
        Me.txtSozeiJigyoZeiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiJigyoZeiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiJigyoZeiKojoGaku.Name = "txtSozeiJigyoZeiKojoGaku"
        Me.txtSozeiJigyoZeiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSozeiJigyoZeiKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSozeiJigyoZeiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiJigyoZeiKojoGaku.TabIndex = 57
        Me.txtSozeiJigyoZeiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSozeiJigyoZeiKojoGaku.Value = Nothing
        '
        'JalnorexLine159
        '
        Me.JalnorexLine159.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine159.Location = New System.Drawing.Point(358, 1299)
        Me.JalnorexLine159.Name = "JalnorexLine159"
        Me.JalnorexLine159.Size = New System.Drawing.Size(1, 33)
        Me.JalnorexLine159.TabIndex = 2766
        Me.JalnorexLine159.TabStop = False
        '
        'lblNo52
        '
        Me.lblNo52.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo52.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo52.IsEllipse = True
        Me.lblNo52.Location = New System.Drawing.Point(110, 1306)
        Me.lblNo52.Name = "lblNo52"
        Me.lblNo52.Size = New System.Drawing.Size(20, 20)
        Me.lblNo52.TabIndex = 2767
        Me.lblNo52.TabStop = False
        Me.lblNo52.Text = "53"
        Me.lblNo52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuJigyoZeiGaku
        '
        Me.txtNofuJigyoZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJigyoZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuJigyoZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtNofuJigyoZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuJigyoZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuJigyoZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuJigyoZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuJigyoZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiGaku.Location = New System.Drawing.Point(392, 1306)
        Me.txtNofuJigyoZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuJigyoZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuJigyoZeiGaku.Name = "txtNofuJigyoZeiGaku"
        Me.txtNofuJigyoZeiGaku.ReadOnly = True
        Me.txtNofuJigyoZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuJigyoZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuJigyoZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiGaku.TabIndex = 2768
        Me.txtNofuJigyoZeiGaku.TabStop = False
        Me.txtNofuJigyoZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNofuJigyoZeiGaku.Value = Nothing
        '
        'lblNofuJigyoZeiGaku2
        '
        Me.lblNofuJigyoZeiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofuJigyoZeiGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku2.IsEllipse = True
        Me.lblNofuJigyoZeiGaku2.Location = New System.Drawing.Point(293, 1315)
        Me.lblNofuJigyoZeiGaku2.Name = "lblNofuJigyoZeiGaku2"
        Me.lblNofuJigyoZeiGaku2.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku2.TabIndex = 2770
        Me.lblNofuJigyoZeiGaku2.TabStop = False
        Me.lblNofuJigyoZeiGaku2.Text = "51"
        Me.lblNofuJigyoZeiGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku4
        '
        Me.lblNofuJigyoZeiGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofuJigyoZeiGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku4.IsEllipse = True
        Me.lblNofuJigyoZeiGaku4.Location = New System.Drawing.Point(319, 1315)
        Me.lblNofuJigyoZeiGaku4.Name = "lblNofuJigyoZeiGaku4"
        Me.lblNofuJigyoZeiGaku4.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku4.TabIndex = 2771
        Me.lblNofuJigyoZeiGaku4.TabStop = False
        Me.lblNofuJigyoZeiGaku4.Text = "52"
        Me.lblNofuJigyoZeiGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku6
        '
        Me.lblNofuJigyoZeiGaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofuJigyoZeiGaku6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiGaku6.IsEllipse = True
        Me.lblNofuJigyoZeiGaku6.Location = New System.Drawing.Point(344, 1315)
        Me.lblNofuJigyoZeiGaku6.Name = "lblNofuJigyoZeiGaku6"
        Me.lblNofuJigyoZeiGaku6.Size = New System.Drawing.Size(12, 12)
        Me.lblNofuJigyoZeiGaku6.TabIndex = 2772
        Me.lblNofuJigyoZeiGaku6.TabStop = False
        Me.lblNofuJigyoZeiGaku6.Text = "53"
        Me.lblNofuJigyoZeiGaku6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuJigyoZeiGaku3
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiGaku3.Appearance = appearance6
        Me.lblNofuJigyoZeiGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofuJigyoZeiGaku3.Location = New System.Drawing.Point(306, 1316)
        Me.lblNofuJigyoZeiGaku3.Name = "lblNofuJigyoZeiGaku3"
        Me.lblNofuJigyoZeiGaku3.Size = New System.Drawing.Size(12, 10)
        Me.lblNofuJigyoZeiGaku3.TabIndex = 2774
        Me.lblNofuJigyoZeiGaku3.Text = "－"
        '
        'lblNofuJigyoZeiGaku5
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblNofuJigyoZeiGaku5.Appearance = appearance7
        Me.lblNofuJigyoZeiGaku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuJigyoZeiGaku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuJigyoZeiGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblNofuJigyoZeiGaku5.Location = New System.Drawing.Point(331, 1316)
        Me.lblNofuJigyoZeiGaku5.Name = "lblNofuJigyoZeiGaku5"
        Me.lblNofuJigyoZeiGaku5.Size = New System.Drawing.Size(12, 10)
        Me.lblNofuJigyoZeiGaku5.TabIndex = 2773
        Me.lblNofuJigyoZeiGaku5.Text = "－"
        '
        'lblUchiwake53no1or2
        '
        Me.lblUchiwake53no1or2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblUchiwake53no1or2.JustifyFull = True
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
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine129.Location = New System.Drawing.Point(134, 1350)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine129.TabIndex = 2777
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine160
        '
        Me.JalnorexLine160.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine160.Location = New System.Drawing.Point(106, 1350)
        Me.JalnorexLine160.Name = "JalnorexLine160"
        Me.JalnorexLine160.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine160.TabIndex = 2778
        Me.JalnorexLine160.TabStop = False
        '
        'JalnorexLine161
        '
        Me.JalnorexLine161.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine161.Location = New System.Drawing.Point(21, 1413)
        Me.JalnorexLine161.Name = "JalnorexLine161"
        Me.JalnorexLine161.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine161.TabIndex = 2779
        Me.JalnorexLine161.TabStop = False
        '
        'JalnorexLine163
        '
        Me.JalnorexLine163.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine163.Location = New System.Drawing.Point(20, 1431)
        Me.JalnorexLine163.Name = "JalnorexLine163"
        Me.JalnorexLine163.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine163.TabIndex = 2781
        Me.JalnorexLine163.TabStop = False
        '
        'lblUchiwake53no3
        '
        Me.lblUchiwake53no3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblUchiwake53no3.JustifyFull = True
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
        Me.JalnorexLine162.TabStop = False
        '
        'JalnorexLine164
        '
        Me.JalnorexLine164.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine164.Location = New System.Drawing.Point(358, 1350)
        Me.JalnorexLine164.Name = "JalnorexLine164"
        Me.JalnorexLine164.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine164.TabIndex = 2784
        Me.JalnorexLine164.TabStop = False
        '
        'JalnorexLine165
        '
        Me.JalnorexLine165.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine165.Location = New System.Drawing.Point(253, 1350)
        Me.JalnorexLine165.Name = "JalnorexLine165"
        Me.JalnorexLine165.Size = New System.Drawing.Size(1, 64)
        Me.JalnorexLine165.TabIndex = 2785
        Me.JalnorexLine165.TabStop = False
        '
        'lblD1NofuJigyoZeiShotokuwariGaku
        '
        appearance8.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Appearance = appearance8
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShotokuwariGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(24, 1355)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Name = "lblD1NofuJigyoZeiShotokuwariGaku"
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD1NofuJigyoZeiShotokuwariGaku.TabIndex = 2786
        Me.lblD1NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'lblD1NofuJigyoZeiFukakachiGaku
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Appearance = appearance9
        Me.lblD1NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiFukakachiGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(257, 1355)
        Me.lblD1NofuJigyoZeiFukakachiGaku.Name = "lblD1NofuJigyoZeiFukakachiGaku"
        Me.lblD1NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD1NofuJigyoZeiFukakachiGaku.TabIndex = 2787
        Me.lblD1NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'lblNo53
        '
        Me.lblNo53.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo53.IsEllipse = True
        Me.lblNo53.Location = New System.Drawing.Point(363, 1306)
        Me.lblNo53.Name = "lblNo53"
        Me.lblNo53.Size = New System.Drawing.Size(20, 20)
        Me.lblNo53.TabIndex = 2788
        Me.lblNo53.TabStop = False
        Me.lblNo53.Text = "54"
        Me.lblNo53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo54
        '
        Me.lblNo54.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo54.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo54.IsEllipse = True
        Me.lblNo54.Location = New System.Drawing.Point(110, 1356)
        Me.lblNo54.Name = "lblNo54"
        Me.lblNo54.Size = New System.Drawing.Size(20, 20)
        Me.lblNo54.TabIndex = 2789
        Me.lblNo54.TabStop = False
        Me.lblNo54.Text = "55"
        Me.lblNo54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD1NofuJigyoZeiShotokuwariGaku
        '
        Me.txtD1NofuJigyoZeiShotokuwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD1NofuJigyoZeiShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtD1NofuJigyoZeiShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(140, 1356)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Name = "txtD1NofuJigyoZeiShotokuwariGaku"
        Me.txtD1NofuJigyoZeiShotokuwariGaku.ReadOnly = True
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtD1NofuJigyoZeiShotokuwariGaku.TabIndex = 58
        Me.txtD1NofuJigyoZeiShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD1NofuJigyoZeiShotokuwariGaku.Value = Nothing
        '
        'lblD1NofuJigyoZeiShihonGaku
        '
        appearance10.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShihonGaku.Appearance = appearance10
        Me.lblD1NofuJigyoZeiShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShihonGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(24, 1387)
        Me.lblD1NofuJigyoZeiShihonGaku.Name = "lblD1NofuJigyoZeiShihonGaku"
        Me.lblD1NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD1NofuJigyoZeiShihonGaku.TabIndex = 2791
        Me.lblD1NofuJigyoZeiShihonGaku.Text = "資本割"
        '
        'lblD1NofuJigyoZeiShunyuGaku
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblD1NofuJigyoZeiShunyuGaku.Appearance = appearance11
        Me.lblD1NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1NofuJigyoZeiShunyuGaku.JustifyFull = True
        Me.lblD1NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(257, 1387)
        Me.lblD1NofuJigyoZeiShunyuGaku.Name = "lblD1NofuJigyoZeiShunyuGaku"
        Me.lblD1NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD1NofuJigyoZeiShunyuGaku.TabIndex = 2792
        Me.lblD1NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'lblNo56
        '
        Me.lblNo56.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo56.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo56.IsEllipse = True
        Me.lblNo56.Location = New System.Drawing.Point(110, 1388)
        Me.lblNo56.Name = "lblNo56"
        Me.lblNo56.Size = New System.Drawing.Size(20, 20)
        Me.lblNo56.TabIndex = 2793
        Me.lblNo56.TabStop = False
        Me.lblNo56.Text = "57"
        Me.lblNo56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo55
        '
        Me.lblNo55.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo55.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo55.IsEllipse = True
        Me.lblNo55.Location = New System.Drawing.Point(363, 1356)
        Me.lblNo55.Name = "lblNo55"
        Me.lblNo55.Size = New System.Drawing.Size(20, 20)
        Me.lblNo55.TabIndex = 2794
        Me.lblNo55.TabStop = False
        Me.lblNo55.Text = "56"
        Me.lblNo55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine166
        '
        Me.JalnorexLine166.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine166.Location = New System.Drawing.Point(21, 1463)
        Me.JalnorexLine166.Name = "JalnorexLine166"
        Me.JalnorexLine166.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine166.TabIndex = 2795
        Me.JalnorexLine166.TabStop = False
        '
        'JalnorexLine169
        '
        Me.JalnorexLine169.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine169.Location = New System.Drawing.Point(387, 1432)
        Me.JalnorexLine169.Name = "JalnorexLine169"
        Me.JalnorexLine169.Size = New System.Drawing.Size(1, 353)
        Me.JalnorexLine169.TabIndex = 2796
        Me.JalnorexLine169.TabStop = False
        '
        'JalnorexLine170
        '
        Me.JalnorexLine170.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine170.Location = New System.Drawing.Point(358, 1432)
        Me.JalnorexLine170.Name = "JalnorexLine170"
        Me.JalnorexLine170.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine170.TabIndex = 2797
        Me.JalnorexLine170.TabStop = False
        '
        'JalnorexLine142
        '
        Me.JalnorexLine142.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine142.Location = New System.Drawing.Point(106, 1432)
        Me.JalnorexLine142.Name = "JalnorexLine142"
        Me.JalnorexLine142.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine142.TabIndex = 2798
        Me.JalnorexLine142.TabStop = False
        '
        'JalnorexLine171
        '
        Me.JalnorexLine171.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine171.Location = New System.Drawing.Point(134, 1432)
        Me.JalnorexLine171.Name = "JalnorexLine171"
        Me.JalnorexLine171.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine171.TabIndex = 2799
        Me.JalnorexLine171.TabStop = False
        '
        'JalnorexLine184
        '
        Me.JalnorexLine184.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine184.Location = New System.Drawing.Point(2, 1495)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine184.TabIndex = 2800
        Me.JalnorexLine184.TabStop = False
        '
        'lblKingaku53Chukan1
        '
        Me.lblKingaku53Chukan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku53Chukan1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKingaku53Chukan1.IsEllipse = True
        Me.lblKingaku53Chukan1.Location = New System.Drawing.Point(3, 1384)
        Me.lblKingaku53Chukan1.Name = "lblKingaku53Chukan1"
        Me.lblKingaku53Chukan1.Size = New System.Drawing.Size(16, 16)
        Me.lblKingaku53Chukan1.TabIndex = 2801
        Me.lblKingaku53Chukan1.TabStop = False
        Me.lblKingaku53Chukan1.Text = "54"
        Me.lblKingaku53Chukan1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKingaku53Chukan2
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKingaku53Chukan2.Appearance = appearance12
        Me.lblKingaku53Chukan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku53Chukan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku53Chukan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKingaku53Chukan2.Location = New System.Drawing.Point(2, 1404)
        Me.lblKingaku53Chukan2.Name = "lblKingaku53Chukan2"
        Me.lblKingaku53Chukan2.Size = New System.Drawing.Size(19, 34)
        Me.lblKingaku53Chukan2.TabIndex = 2802
        Me.lblKingaku53Chukan2.Text = "の内訳"
        '
        'txtD3NofuJigyoZeiShotokuwariGaku
        '
        Me.txtD3NofuJigyoZeiShotokuwariGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3NofuJigyoZeiShotokuwariGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(140, 1438)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Name = "txtD3NofuJigyoZeiShotokuwariGaku"
        Me.txtD3NofuJigyoZeiShotokuwariGaku.ReadOnly = True
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, Byte), False, CType(0, Byte), System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TabIndex = 61
        Me.txtD3NofuJigyoZeiShotokuwariGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD3NofuJigyoZeiShotokuwariGaku.Value = Nothing
        '
        'lblD3NofuJigyoZeiShotokuwariGaku
        '
        appearance13.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Appearance = appearance13
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShotokuwariGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShotokuwariGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Location = New System.Drawing.Point(24, 1437)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Name = "lblD3NofuJigyoZeiShotokuwariGaku"
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD3NofuJigyoZeiShotokuwariGaku.TabIndex = 2810
        Me.lblD3NofuJigyoZeiShotokuwariGaku.Text = "所得割"
        '
        'lblD3NofuJigyoZeiShihonGaku
        '
        appearance14.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShihonGaku.Appearance = appearance14
        Me.lblD3NofuJigyoZeiShihonGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShihonGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShihonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShihonGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShihonGaku.Location = New System.Drawing.Point(24, 1469)
        Me.lblD3NofuJigyoZeiShihonGaku.Name = "lblD3NofuJigyoZeiShihonGaku"
        Me.lblD3NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(78, 22)
        Me.lblD3NofuJigyoZeiShihonGaku.TabIndex = 2811
        Me.lblD3NofuJigyoZeiShihonGaku.Text = "資本割"
        '
        'lblD3NofuJigyoZeiShunyuGaku
        '
        appearance15.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiShunyuGaku.Appearance = appearance15
        Me.lblD3NofuJigyoZeiShunyuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiShunyuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiShunyuGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(257, 1469)
        Me.lblD3NofuJigyoZeiShunyuGaku.Name = "lblD3NofuJigyoZeiShunyuGaku"
        Me.lblD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD3NofuJigyoZeiShunyuGaku.TabIndex = 2812
        Me.lblD3NofuJigyoZeiShunyuGaku.Text = "収入割"
        '
        'lblD3NofuJigyoZeiFukakachiGaku
        '
        appearance16.TextVAlignAsString = "Middle"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Appearance = appearance16
        Me.lblD3NofuJigyoZeiFukakachiGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3NofuJigyoZeiFukakachiGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3NofuJigyoZeiFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3NofuJigyoZeiFukakachiGaku.JustifyFull = True
        Me.lblD3NofuJigyoZeiFukakachiGaku.Location = New System.Drawing.Point(257, 1437)
        Me.lblD3NofuJigyoZeiFukakachiGaku.Name = "lblD3NofuJigyoZeiFukakachiGaku"
        Me.lblD3NofuJigyoZeiFukakachiGaku.Size = New System.Drawing.Size(98, 22)
        Me.lblD3NofuJigyoZeiFukakachiGaku.TabIndex = 2813
        Me.lblD3NofuJigyoZeiFukakachiGaku.Text = "付加価値割"
        '
        'lblNo57
        '
        Me.lblNo57.Enabled = False
        Me.lblNo57.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo57.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo57.IsEllipse = True
        Me.lblNo57.Location = New System.Drawing.Point(363, 1388)
        Me.lblNo57.Name = "lblNo57"
        Me.lblNo57.Size = New System.Drawing.Size(20, 20)
        Me.lblNo57.TabIndex = 2814
        Me.lblNo57.TabStop = False
        Me.lblNo57.Text = "58"
        Me.lblNo57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo58
        '
        Me.lblNo58.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo58.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo58.IsEllipse = True
        Me.lblNo58.Location = New System.Drawing.Point(110, 1438)
        Me.lblNo58.Name = "lblNo58"
        Me.lblNo58.Size = New System.Drawing.Size(20, 20)
        Me.lblNo58.TabIndex = 2815
        Me.lblNo58.TabStop = False
        Me.lblNo58.Text = "59"
        Me.lblNo58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo59
        '
        Me.lblNo59.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo59.IsEllipse = True
        Me.lblNo59.Location = New System.Drawing.Point(363, 1438)
        Me.lblNo59.Name = "lblNo59"
        Me.lblNo59.Size = New System.Drawing.Size(20, 20)
        Me.lblNo59.TabIndex = 2816
        Me.lblNo59.TabStop = False
        Me.lblNo59.Text = "60"
        Me.lblNo59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
    End Sub

End Class
