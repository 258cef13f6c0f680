Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Overloads Sub InitializeComponentPart12()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblD3Fukakachi
        '
        Me.lblD3Fukakachi.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Fukakachi.TabIndex = 1757
        Me.lblD3Fukakachi.Text = "付加価値額"
        '
        'lblD3Shihonwari
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblD3Shihonwari.Appearance = Appearance61
        Me.lblD3Shihonwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shihonwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shihonwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shihonwari.Location = New System.Drawing.Point(38, 915)
        Me.lblD3Shihonwari.Name = "lblD3Shihonwari"
        Me.lblD3Shihonwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD3Shihonwari.TabIndex = 2608
        Me.lblD3Shihonwari.Text = "資本割"
        '
        'lblD3Shunyuwari
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblD3Shunyuwari.Appearance = Appearance33
        Me.lblD3Shunyuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shunyuwari.Location = New System.Drawing.Point(38, 979)
        Me.lblD3Shunyuwari.Name = "lblD3Shunyuwari"
        Me.lblD3Shunyuwari.Size = New System.Drawing.Size(12, 58)
        Me.lblD3Shunyuwari.TabIndex = 2609
        Me.lblD3Shunyuwari.Text = "収入割"
        '
        'lblNo38
        '
        Me.lblNo38.Enabled = False
        Me.lblNo38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo38.IsEllipse = True
        Me.lblNo38.Location = New System.Drawing.Point(159, 759)
        Me.lblNo38.Name = "lblNo38"
        Me.lblNo38.Size = New System.Drawing.Size(20, 20)
        Me.lblNo38.TabIndex = 2610
        Me.lblNo38.TabStop = False
        Me.lblNo38.Text = "39"
        Me.lblNo38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShihonSogaku
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblD3ShihonSogaku.Appearance = Appearance14
        Me.lblD3ShihonSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShihonSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShihonSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShihonSogaku.JustifyFull = True
        Me.lblD3ShihonSogaku.Location = New System.Drawing.Point(55, 915)
        Me.lblD3ShihonSogaku.Name = "lblD3ShihonSogaku"
        Me.lblD3ShihonSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD3ShihonSogaku.TabIndex = 1758
        Me.lblD3ShihonSogaku.Text = "資本金等の額総額"
        '
        'lblD3Shihon
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblD3Shihon.Appearance = Appearance34
        Me.lblD3Shihon.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shihon.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shihon.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shihon.JustifyFull = True
        Me.lblD3Shihon.Location = New System.Drawing.Point(55, 947)
        Me.lblD3Shihon.Name = "lblD3Shihon"
        Me.lblD3Shihon.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Shihon.TabIndex = 2611
        Me.lblD3Shihon.Text = "資本金等の額"
        '
        'lblD3ShunyuSogaku
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblD3ShunyuSogaku.Appearance = Appearance35
        Me.lblD3ShunyuSogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShunyuSogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShunyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShunyuSogaku.JustifyFull = True
        Me.lblD3ShunyuSogaku.Location = New System.Drawing.Point(55, 979)
        Me.lblD3ShunyuSogaku.Name = "lblD3ShunyuSogaku"
        Me.lblD3ShunyuSogaku.Size = New System.Drawing.Size(101, 26)
        Me.lblD3ShunyuSogaku.TabIndex = 2612
        Me.lblD3ShunyuSogaku.Text = "収入金額総額"
        '
        'lblD3Shunyu
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblD3Shunyu.Appearance = Appearance36
        Me.lblD3Shunyu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shunyu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shunyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shunyu.JustifyFull = True
        Me.lblD3Shunyu.Location = New System.Drawing.Point(55, 1011)
        Me.lblD3Shunyu.Name = "lblD3Shunyu"
        Me.lblD3Shunyu.Size = New System.Drawing.Size(101, 26)
        Me.lblD3Shunyu.TabIndex = 2613
        Me.lblD3Shunyu.Text = "収入金額"
        '
        'lblNo39
        '
        Me.lblNo39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo39.IsEllipse = True
        Me.lblNo39.Location = New System.Drawing.Point(159, 791)
        Me.lblNo39.Name = "lblNo39"
        Me.lblNo39.Size = New System.Drawing.Size(20, 20)
        Me.lblNo39.TabIndex = 2615
        Me.lblNo39.TabStop = False
        Me.lblNo39.Text = "40"
        Me.lblNo39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo40
        '
        Me.lblNo40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo40.IsEllipse = True
        Me.lblNo40.Location = New System.Drawing.Point(159, 823)
        Me.lblNo40.Name = "lblNo40"
        Me.lblNo40.Size = New System.Drawing.Size(20, 20)
        Me.lblNo40.TabIndex = 2616
        Me.lblNo40.TabStop = False
        Me.lblNo40.Text = "41"
        Me.lblNo40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo41
        '
        Me.lblNo41.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo41.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo41.IsEllipse = True
        Me.lblNo41.Location = New System.Drawing.Point(159, 855)
        Me.lblNo41.Name = "lblNo41"
        Me.lblNo41.Size = New System.Drawing.Size(20, 20)
        Me.lblNo41.TabIndex = 2617
        Me.lblNo41.TabStop = False
        Me.lblNo41.Text = "42"
        Me.lblNo41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo42
        '
        Me.lblNo42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo42.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo42.IsEllipse = True
        Me.lblNo42.Location = New System.Drawing.Point(159, 887)
        Me.lblNo42.Name = "lblNo42"
        Me.lblNo42.Size = New System.Drawing.Size(20, 20)
        Me.lblNo42.TabIndex = 2618
        Me.lblNo42.TabStop = False
        Me.lblNo42.Text = "43"
        Me.lblNo42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo43
        '
        Me.lblNo43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo43.IsEllipse = True
        Me.lblNo43.Location = New System.Drawing.Point(159, 918)
        Me.lblNo43.Name = "lblNo43"
        Me.lblNo43.Size = New System.Drawing.Size(20, 20)
        Me.lblNo43.TabIndex = 2619
        Me.lblNo43.TabStop = False
        Me.lblNo43.Text = "44"
        Me.lblNo43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo44
        '
        Me.lblNo44.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo44.IsEllipse = True
        Me.lblNo44.Location = New System.Drawing.Point(159, 950)
        Me.lblNo44.Name = "lblNo44"
        Me.lblNo44.Size = New System.Drawing.Size(20, 20)
        Me.lblNo44.TabIndex = 2620
        Me.lblNo44.TabStop = False
        Me.lblNo44.Text = "45"
        Me.lblNo44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo45
        '
        Me.lblNo45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo45.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo45.IsEllipse = True
        Me.lblNo45.Location = New System.Drawing.Point(159, 982)
        Me.lblNo45.Name = "lblNo45"
        Me.lblNo45.Size = New System.Drawing.Size(20, 20)
        Me.lblNo45.TabIndex = 2621
        Me.lblNo45.TabStop = False
        Me.lblNo45.Text = "46"
        Me.lblNo45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(53, 881)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(452, 1)
        Me.JalnorexLine103.TabIndex = 2485
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(34, 911)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(470, 1)
        Me.JalnorexLine70.TabIndex = 2591
        Me.JalnorexLine70.TabStop = False
        '
        'txtD3ShotokuwariSogaku
        '
        Me.txtD3ShotokuwariSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShotokuwariSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariSogaku.Location = New System.Drawing.Point(187, 791)
        Me.txtD3ShotokuwariSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariSogaku.Name = "txtD3ShotokuwariSogaku"
        Me.txtD3ShotokuwariSogaku.ReadOnly = True
        Me.txtD3ShotokuwariSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShotokuwariSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariSogaku.TabIndex = 2630
        Me.txtD3ShotokuwariSogaku.TabStop = False
        Me.txtD3ShotokuwariSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShotokuwariSogaku.Value = Nothing
        '
        'txtD3ShotokuwariKazeiGaku
        '
        Me.txtD3ShotokuwariKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShotokuwariKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariKazeiGaku.Location = New System.Drawing.Point(187, 824)
        Me.txtD3ShotokuwariKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariKazeiGaku.Name = "txtD3ShotokuwariKazeiGaku"
        Me.txtD3ShotokuwariKazeiGaku.ReadOnly = True
        Me.txtD3ShotokuwariKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShotokuwariKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariKazeiGaku.TabIndex = 2631
        Me.txtD3ShotokuwariKazeiGaku.TabStop = False
        Me.txtD3ShotokuwariKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShotokuwariKazeiGaku.Value = Nothing
        '
        'txtD3ShunyuSogaku
        '
        Me.txtD3ShunyuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuSogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShunyuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuSogaku.Location = New System.Drawing.Point(187, 982)
        Me.txtD3ShunyuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuSogaku.Name = "txtD3ShunyuSogaku"
        Me.txtD3ShunyuSogaku.ReadOnly = True
        Me.txtD3ShunyuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShunyuSogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuSogaku.TabIndex = 2636
        Me.txtD3ShunyuSogaku.TabStop = False
        Me.txtD3ShunyuSogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShunyuSogaku.Value = Nothing
        '
        'txtD3ShunyuKazeiGaku
        '
        Me.txtD3ShunyuKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuKazeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShunyuKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuKazeiGaku.Location = New System.Drawing.Point(187, 1014)
        Me.txtD3ShunyuKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuKazeiGaku.Name = "txtD3ShunyuKazeiGaku"
        Me.txtD3ShunyuKazeiGaku.ReadOnly = True
        Me.txtD3ShunyuKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShunyuKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuKazeiGaku.TabIndex = 2637
        Me.txtD3ShunyuKazeiGaku.TabStop = False
        Me.txtD3ShunyuKazeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShunyuKazeiGaku.Value = Nothing
        '
        'txtD3ShotokuwariZeiGaku
        '
        Me.txtD3ShotokuwariZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuwariZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShotokuwariZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShotokuwariZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShotokuwariZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShotokuwariZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuwariZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShotokuwariZeiGaku.Location = New System.Drawing.Point(392, 824)
        Me.txtD3ShotokuwariZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuwariZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuwariZeiGaku.Name = "txtD3ShotokuwariZeiGaku"
        Me.txtD3ShotokuwariZeiGaku.ReadOnly = True
        Me.txtD3ShotokuwariZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShotokuwariZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShotokuwariZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuwariZeiGaku.TabIndex = 2638
        Me.txtD3ShotokuwariZeiGaku.TabStop = False
        Me.txtD3ShotokuwariZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShotokuwariZeiGaku.Value = Nothing
        '
        'txtD3ShunyuZeiGaku
        '
        Me.txtD3ShunyuZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShunyuZeiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtD3ShunyuZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ShunyuZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD3ShunyuZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD3ShunyuZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShunyuZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD3ShunyuZeiGaku.Location = New System.Drawing.Point(392, 1014)
        Me.txtD3ShunyuZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShunyuZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShunyuZeiGaku.Name = "txtD3ShunyuZeiGaku"
        Me.txtD3ShunyuZeiGaku.ReadOnly = True
        Me.txtD3ShunyuZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3ShunyuZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ShunyuZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShunyuZeiGaku.TabIndex = 2641
        Me.txtD3ShunyuZeiGaku.TabStop = False
        Me.txtD3ShunyuZeiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtD3ShunyuZeiGaku.Value = Nothing
        '
        'lblJigyoZeiTotal3
        '
        Me.lblJigyoZeiTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal3.IsEllipse = True
        Me.lblJigyoZeiTotal3.Location = New System.Drawing.Point(28, 1055)
        Me.lblJigyoZeiTotal3.Name = "lblJigyoZeiTotal3"
        Me.lblJigyoZeiTotal3.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal3.TabIndex = 2696
        Me.lblJigyoZeiTotal3.TabStop = False
        Me.lblJigyoZeiTotal3.Text = "32"
        Me.lblJigyoZeiTotal3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal4
        '
        Me.lblJigyoZeiTotal4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal4.IsEllipse = True
        Me.lblJigyoZeiTotal4.Location = New System.Drawing.Point(78, 1055)
        Me.lblJigyoZeiTotal4.Name = "lblJigyoZeiTotal4"
        Me.lblJigyoZeiTotal4.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal4.TabIndex = 2697
        Me.lblJigyoZeiTotal4.TabStop = False
        Me.lblJigyoZeiTotal4.Text = "33"
        Me.lblJigyoZeiTotal4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal6
        '
        Me.lblJigyoZeiTotal6.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal6.IsEllipse = True
        Me.lblJigyoZeiTotal6.Location = New System.Drawing.Point(159, 1055)
        Me.lblJigyoZeiTotal6.Name = "lblJigyoZeiTotal6"
        Me.lblJigyoZeiTotal6.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal6.TabIndex = 2698
        Me.lblJigyoZeiTotal6.TabStop = False
        Me.lblJigyoZeiTotal6.Text = "37"
        Me.lblJigyoZeiTotal6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal5
        '
        Me.lblJigyoZeiTotal5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal5.IsEllipse = True
        Me.lblJigyoZeiTotal5.Location = New System.Drawing.Point(122, 1055)
        Me.lblJigyoZeiTotal5.Name = "lblJigyoZeiTotal5"
        Me.lblJigyoZeiTotal5.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal5.TabIndex = 2699
        Me.lblJigyoZeiTotal5.TabStop = False
        Me.lblJigyoZeiTotal5.Text = "35"
        Me.lblJigyoZeiTotal5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal8
        '
        Me.lblJigyoZeiTotal8.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal8.IsEllipse = True
        Me.lblJigyoZeiTotal8.Location = New System.Drawing.Point(234, 1055)
        Me.lblJigyoZeiTotal8.Name = "lblJigyoZeiTotal8"
        Me.lblJigyoZeiTotal8.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal8.TabIndex = 2701
        Me.lblJigyoZeiTotal8.TabStop = False
        Me.lblJigyoZeiTotal8.Text = "41"
        Me.lblJigyoZeiTotal8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal9
        '
        Me.lblJigyoZeiTotal9.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal9.IsEllipse = True
        Me.lblJigyoZeiTotal9.Location = New System.Drawing.Point(270, 1055)
        Me.lblJigyoZeiTotal9.Name = "lblJigyoZeiTotal9"
        Me.lblJigyoZeiTotal9.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal9.TabIndex = 2702
        Me.lblJigyoZeiTotal9.TabStop = False
        Me.lblJigyoZeiTotal9.Text = "43"
        Me.lblJigyoZeiTotal9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal10
        '
        Me.lblJigyoZeiTotal10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal10.IsEllipse = True
        Me.lblJigyoZeiTotal10.Location = New System.Drawing.Point(308, 1055)
        Me.lblJigyoZeiTotal10.Name = "lblJigyoZeiTotal10"
        Me.lblJigyoZeiTotal10.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal10.TabIndex = 2703
        Me.lblJigyoZeiTotal10.TabStop = False
        Me.lblJigyoZeiTotal10.Text = "45"
        Me.lblJigyoZeiTotal10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoZeiTotal11
        '
        Me.lblJigyoZeiTotal11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblJigyoZeiTotal11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeiTotal11.IsEllipse = True
        Me.lblJigyoZeiTotal11.Location = New System.Drawing.Point(342, 1055)
        Me.lblJigyoZeiTotal11.Name = "lblJigyoZeiTotal11"
        Me.lblJigyoZeiTotal11.Size = New System.Drawing.Size(13, 13)
        Me.lblJigyoZeiTotal11.TabIndex = 2704
        Me.lblJigyoZeiTotal11.TabStop = False
        Me.lblJigyoZeiTotal11.Text = "47"
        Me.lblJigyoZeiTotal11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo46
        '
        Me.lblNo46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo46.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo46.IsEllipse = True
        Me.lblNo46.Location = New System.Drawing.Point(159, 1014)
        Me.lblNo46.Name = "lblNo46"
        Me.lblNo46.Size = New System.Drawing.Size(20, 20)
        Me.lblNo46.TabIndex = 2705
        Me.lblNo46.TabStop = False
        Me.lblNo46.Text = "47"
        Me.lblNo46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo48
        '
        Me.lblNo48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo48.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo48.IsEllipse = True
        Me.lblNo48.Location = New System.Drawing.Point(110, 1078)
        Me.lblNo48.Name = "lblNo48"
        Me.lblNo48.Size = New System.Drawing.Size(20, 20)
        Me.lblNo48.TabIndex = 2706
        Me.lblNo48.TabStop = False
        Me.lblNo48.Text = "49"
        Me.lblNo48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo50
        '
        Me.lblNo50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo50.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo50.IsEllipse = True
        Me.lblNo50.Location = New System.Drawing.Point(110, 1110)
        Me.lblNo50.Name = "lblNo50"
        Me.lblNo50.Size = New System.Drawing.Size(20, 20)
        Me.lblNo50.TabIndex = 2707
        Me.lblNo50.TabStop = False
        Me.lblNo50.Text = "51"
        Me.lblNo50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasokeiriKojogaku
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKasokeiriKojogaku.Appearance = Appearance38
        Me.lblKasokeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasokeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasokeiriKojogaku.Location = New System.Drawing.Point(257, 1076)
        Me.lblKasokeiriKojogaku.Name = "lblKasokeiriKojogaku"
        Me.lblKasokeiriKojogaku.Size = New System.Drawing.Size(100, 27)
        Me.lblKasokeiriKojogaku.TabIndex = 2715
        Me.lblKasokeiriKojogaku.Text = "仮装経理に基づく事業税額の控除額"
    End Sub

End Class
