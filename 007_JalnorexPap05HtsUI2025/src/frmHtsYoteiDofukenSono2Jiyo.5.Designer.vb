Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance155 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance156 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance157 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance158 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblD3NofuJigyoZeiShihonGaku
        '
        Me.lblD3NofuJigyoZeiShihonGaku.Size = New System.Drawing.Size(88, 22)
        Me.lblD3NofuJigyoZeiShihonGaku.TabIndex = 2716
        Me.lblD3NofuJigyoZeiShihonGaku.Text = "資本割"
        '
        'lblUchiTitleD3
        '
        appearance132.TextHAlignAsString = "Center"
        appearance132.TextVAlignAsString = "Middle"
        Me.lblUchiTitleD3.Appearance = appearance132
        Me.lblUchiTitleD3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUchiTitleD3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiTitleD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiTitleD3.JustifyFull = True
        Me.lblUchiTitleD3.Location = New System.Drawing.Point(71, 954)
        Me.lblUchiTitleD3.Name = "lblUchiTitleD3"
        Me.lblUchiTitleD3.Size = New System.Drawing.Size(384, 22)
        Me.lblUchiTitleD3.TabIndex = 2704
        Me.lblUchiTitleD3.Text = "法第72条の2第1項第3号に掲げる事業　"
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine41.Location = New System.Drawing.Point(20, 950)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine41.TabIndex = 2703
        Me.JalnorexLine41.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_Bold
        Me.JalnorexLine37.Location = New System.Drawing.Point(360, 896)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine37.TabIndex = 2702
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine36.Location = New System.Drawing.Point(20, 896)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine36.TabIndex = 2701
        Me.JalnorexLine36.TabStop = False
        '
        'lblUchiTitleD2
        '
        appearance155.TextHAlignAsString = "Center"
        appearance155.TextVAlignAsString = "Middle"
        Me.lblUchiTitleD2.Appearance = appearance155
        Me.lblUchiTitleD2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUchiTitleD2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiTitleD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiTitleD2.JustifyFull = True
        Me.lblUchiTitleD2.Location = New System.Drawing.Point(71, 871)
        Me.lblUchiTitleD2.Name = "lblUchiTitleD2"
        Me.lblUchiTitleD2.Size = New System.Drawing.Size(384, 22)
        Me.lblUchiTitleD2.TabIndex = 2700
        Me.lblUchiTitleD2.Text = "法第72条の2第1項第1号又は第2号に掲げる事業　"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_Bold
        Me.JalnorexLine14.Location = New System.Drawing.Point(391, 442)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 426)
        Me.JalnorexLine14.TabIndex = 2679
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_Bold
        Me.JalnorexLine15.Location = New System.Drawing.Point(300, 442)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine15.TabIndex = 2678
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 722)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine35.TabIndex = 2699
        Me.JalnorexLine35.TabStop = False
        '
        'txtD3ZennenShunyuwariZeiritsu
        '
        Me.txtD3ZennenShunyuwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShunyuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShunyuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtD3ZennenShunyuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShunyuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShunyuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShunyuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("#0.0000", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariZeiritsu.Location = New System.Drawing.Point(304, 695)
        Me.txtD3ZennenShunyuwariZeiritsu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 262144})
        Me.txtD3ZennenShunyuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShunyuwariZeiritsu.Name = "txtD3ZennenShunyuwariZeiritsu"
        Me.txtD3ZennenShunyuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShunyuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD3ZennenShunyuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariZeiritsu.TabIndex = 26
        Me.txtD3ZennenShunyuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShunyuwariZeiritsu.Value = Nothing
        '
        'txtD3ZennenShunyuwariKazei
        '
        Me.txtD3ZennenShunyuwariKazei.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShunyuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShunyuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtD3ZennenShunyuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShunyuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShunyuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShunyuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariKazei.Location = New System.Drawing.Point(188, 695)
        Me.txtD3ZennenShunyuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShunyuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShunyuwariKazei.Name = "txtD3ZennenShunyuwariKazei"
        Me.txtD3ZennenShunyuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShunyuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenShunyuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariKazei.TabIndex = 25
        Me.txtD3ZennenShunyuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShunyuwariKazei.Value = Nothing
        '
        'txtD3ZennenShunyuwariTotal
        '
        Me.txtD3ZennenShunyuwariTotal.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShunyuwariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShunyuwariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtD3ZennenShunyuwariTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShunyuwariTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShunyuwariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShunyuwariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShunyuwariTotal.Location = New System.Drawing.Point(188, 660)
        Me.txtD3ZennenShunyuwariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShunyuwariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShunyuwariTotal.Name = "txtD3ZennenShunyuwariTotal"
        Me.txtD3ZennenShunyuwariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShunyuwariTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenShunyuwariTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShunyuwariTotal.TabIndex = 24
        Me.txtD3ZennenShunyuwariTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShunyuwariTotal.Value = Nothing
        '
        'lblD3ZennenShunyuwariZeiritsu
        '
        appearance156.TextHAlignAsString = "Center"
        appearance156.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShunyuwariZeiritsu.Appearance = appearance156
        Me.lblD3ZennenShunyuwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShunyuwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShunyuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShunyuwariZeiritsu.Location = New System.Drawing.Point(360, 696)
        Me.lblD3ZennenShunyuwariZeiritsu.Name = "lblD3ZennenShunyuwariZeiritsu"
        Me.lblD3ZennenShunyuwariZeiritsu.Size = New System.Drawing.Size(28, 18)
        Me.lblD3ZennenShunyuwariZeiritsu.TabIndex = 2691
        Me.lblD3ZennenShunyuwariZeiritsu.Text = "/100"
        '
        'lblD3ZennenShunyuwariKazeiNo
        '
        Me.lblD3ZennenShunyuwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShunyuwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShunyuwariKazeiNo.IsEllipse = True
        Me.lblD3ZennenShunyuwariKazeiNo.Location = New System.Drawing.Point(160, 695)
        Me.lblD3ZennenShunyuwariKazeiNo.Name = "lblD3ZennenShunyuwariKazeiNo"
        Me.lblD3ZennenShunyuwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShunyuwariKazeiNo.TabIndex = 2690
        Me.lblD3ZennenShunyuwariKazeiNo.TabStop = False
        Me.lblD3ZennenShunyuwariKazeiNo.Text = "49"
        Me.lblD3ZennenShunyuwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ZennenShunyuwariTotalNo
        '
        Me.lblD3ZennenShunyuwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShunyuwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShunyuwariTotalNo.IsEllipse = True
        Me.lblD3ZennenShunyuwariTotalNo.Location = New System.Drawing.Point(160, 660)
        Me.lblD3ZennenShunyuwariTotalNo.Name = "lblD3ZennenShunyuwariTotalNo"
        Me.lblD3ZennenShunyuwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShunyuwariTotalNo.TabIndex = 2689
        Me.lblD3ZennenShunyuwariTotalNo.TabStop = False
        Me.lblD3ZennenShunyuwariTotalNo.Text = "48"
        Me.lblD3ZennenShunyuwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3Shunyuwari
        '
        appearance157.TextHAlignAsString = "Center"
        appearance157.TextVAlignAsString = "Middle"
        Me.lblD3Shunyuwari.Appearance = appearance157
        Me.lblD3Shunyuwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shunyuwari.Location = New System.Drawing.Point(3, 662)
        Me.lblD3Shunyuwari.Name = "lblD3Shunyuwari"
        Me.lblD3Shunyuwari.Size = New System.Drawing.Size(16, 50)
        Me.lblD3Shunyuwari.TabIndex = 2688
        Me.lblD3Shunyuwari.Text = "収入割"
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine49.Location = New System.Drawing.Point(20, 687)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine49.TabIndex = 2687
        Me.JalnorexLine49.TabStop = False
        '
        'lblD3ZennenShunyuwariKazei
        '
        appearance158.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShunyuwariKazei.Appearance = appearance158
        Me.lblD3ZennenShunyuwariKazei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShunyuwariKazei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShunyuwariKazei.JustifyFull = True
        Me.lblD3ZennenShunyuwariKazei.Location = New System.Drawing.Point(28, 694)
        Me.lblD3ZennenShunyuwariKazei.Name = "lblD3ZennenShunyuwariKazei"
        Me.lblD3ZennenShunyuwariKazei.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenShunyuwariKazei.TabIndex = 2686
        Me.lblD3ZennenShunyuwariKazei.Text = "収入金額"
        '
        'lblD3ZennenShunyuwariTotal
        '
        appearance168.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShunyuwariTotal.Appearance = appearance168
        Me.lblD3ZennenShunyuwariTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShunyuwariTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShunyuwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShunyuwariTotal.JustifyFull = True
        Me.lblD3ZennenShunyuwariTotal.Location = New System.Drawing.Point(28, 659)
        Me.lblD3ZennenShunyuwariTotal.Name = "lblD3ZennenShunyuwariTotal"
        Me.lblD3ZennenShunyuwariTotal.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenShunyuwariTotal.TabIndex = 2685
        Me.lblD3ZennenShunyuwariTotal.Text = "収入金額総額"
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.UR
        Me.JalnorexLine50.Location = New System.Drawing.Point(299, 653)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(92, 34)
        Me.JalnorexLine50.TabIndex = 2692
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_Bold
        Me.JalnorexLine39.Location = New System.Drawing.Point(504, 0)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 1288)
        Me.JalnorexLine39.TabIndex = 1712
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 652)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine13.TabIndex = 2680
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.V_Bold
        Me.JalnorexLine16.Location = New System.Drawing.Point(184, 442)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 280)
        Me.JalnorexLine16.TabIndex = 2677
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine17.Location = New System.Drawing.Point(1, 512)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine17.TabIndex = 2672
        Me.JalnorexLine17.TabStop = False
        '
        'txtD3ZennenShotokuwariShotokuGaku
        '
        Me.txtD3ZennenShotokuwariShotokuGaku.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShotokuwariShotokuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShotokuwariShotokuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtD3ZennenShotokuwariShotokuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShotokuwariShotokuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShotokuwariShotokuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShotokuwariShotokuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShotokuwariShotokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShotokuwariShotokuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShotokuwariShotokuGaku.Location = New System.Drawing.Point(188, 485)
        Me.txtD3ZennenShotokuwariShotokuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShotokuwariShotokuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShotokuwariShotokuGaku.Name = "txtD3ZennenShotokuwariShotokuGaku"
        Me.txtD3ZennenShotokuwariShotokuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShotokuwariShotokuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenShotokuwariShotokuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShotokuwariShotokuGaku.TabIndex = 13
        Me.txtD3ZennenShotokuwariShotokuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShotokuwariShotokuGaku.Value = Nothing
        '
        'txtD3ZennenShotokuwariTotal
        '
        Me.txtD3ZennenShotokuwariTotal.BackColor = System.Drawing.Color.White
        Me.txtD3ZennenShotokuwariTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ZennenShotokuwariTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ToNull
        Me.txtD3ZennenShotokuwariTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD3ZennenShotokuwariTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ZennenShotokuwariTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShotokuwariTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShotokuwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ZennenShotokuwariTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ZennenShotokuwariTotal.Location = New System.Drawing.Point(188, 450)
        Me.txtD3ZennenShotokuwariTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ZennenShotokuwariTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ZennenShotokuwariTotal.Name = "txtD3ZennenShotokuwariTotal"
        Me.txtD3ZennenShotokuwariTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3ZennenShotokuwariTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtD3ZennenShotokuwariTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.[System])
        Me.txtD3ZennenShotokuwariTotal.TabIndex = 12
        Me.txtD3ZennenShotokuwariTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3ZennenShotokuwariTotal.Value = Nothing
        '
        'lblD3ZennenShotokuwariTotal
        '
        appearance169.TextHAlignAsString = "Center"
        appearance169.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShotokuwariTotal.Appearance = appearance169
        Me.lblD3ZennenShotokuwariTotal.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShotokuwariTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShotokuwariTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShotokuwariTotal.JustifyFull = True
        Me.lblD3ZennenShotokuwariTotal.Location = New System.Drawing.Point(28, 449)
        Me.lblD3ZennenShotokuwariTotal.Name = "lblD3ZennenShotokuwariTotal"
        Me.lblD3ZennenShotokuwariTotal.Size = New System.Drawing.Size(124, 22)
        Me.lblD3ZennenShotokuwariTotal.TabIndex = 2671
        Me.lblD3ZennenShotokuwariTotal.Text = "所得金額総額"
        '
        'lblD3ZennenFukakachiwariKazeiNo
        '
        Me.lblD3ZennenFukakachiwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenFukakachiwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenFukakachiwariKazeiNo.IsEllipse = True
        Me.lblD3ZennenFukakachiwariKazeiNo.Location = New System.Drawing.Point(160, 555)
        Me.lblD3ZennenFukakachiwariKazeiNo.Name = "lblD3ZennenFukakachiwariKazeiNo"
        Me.lblD3ZennenFukakachiwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenFukakachiwariKazeiNo.TabIndex = 2667
        Me.lblD3ZennenFukakachiwariKazeiNo.TabStop = False
        Me.lblD3ZennenFukakachiwariKazeiNo.Text = "45"
        Me.lblD3ZennenFukakachiwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ZennenFukakachiwariTotalNo
        '
        Me.lblD3ZennenFukakachiwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenFukakachiwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenFukakachiwariTotalNo.IsEllipse = True
        Me.lblD3ZennenFukakachiwariTotalNo.Location = New System.Drawing.Point(160, 520)
        Me.lblD3ZennenFukakachiwariTotalNo.Name = "lblD3ZennenFukakachiwariTotalNo"
        Me.lblD3ZennenFukakachiwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenFukakachiwariTotalNo.TabIndex = 2666
        Me.lblD3ZennenFukakachiwariTotalNo.TabStop = False
        Me.lblD3ZennenFukakachiwariTotalNo.Text = "44"
        Me.lblD3ZennenFukakachiwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ZennenShotokuwariShotokuGakuNo
        '
        Me.lblD3ZennenShotokuwariShotokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShotokuwariShotokuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShotokuwariShotokuGakuNo.IsEllipse = True
        Me.lblD3ZennenShotokuwariShotokuGakuNo.Location = New System.Drawing.Point(160, 485)
        Me.lblD3ZennenShotokuwariShotokuGakuNo.Name = "lblD3ZennenShotokuwariShotokuGakuNo"
        Me.lblD3ZennenShotokuwariShotokuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShotokuwariShotokuGakuNo.TabIndex = 2665
        Me.lblD3ZennenShotokuwariShotokuGakuNo.TabStop = False
        Me.lblD3ZennenShotokuwariShotokuGakuNo.Text = "43"
        Me.lblD3ZennenShotokuwariShotokuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ZennenShotokuwariTotalNo
        '
        Me.lblD3ZennenShotokuwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShotokuwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShotokuwariTotalNo.IsEllipse = True
        Me.lblD3ZennenShotokuwariTotalNo.Location = New System.Drawing.Point(160, 450)
        Me.lblD3ZennenShotokuwariTotalNo.Name = "lblD3ZennenShotokuwariTotalNo"
        Me.lblD3ZennenShotokuwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShotokuwariTotalNo.TabIndex = 2664
        Me.lblD3ZennenShotokuwariTotalNo.TabStop = False
        Me.lblD3ZennenShotokuwariTotalNo.Text = "42"
        Me.lblD3ZennenShotokuwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ZennenShihonwariZeiritsu
        '
        appearance170.TextHAlignAsString = "Center"
        appearance170.TextVAlignAsString = "Middle"
        Me.lblD3ZennenShihonwariZeiritsu.Appearance = appearance170
        Me.lblD3ZennenShihonwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenShihonwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenShihonwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShihonwariZeiritsu.Location = New System.Drawing.Point(360, 626)
        Me.lblD3ZennenShihonwariZeiritsu.Name = "lblD3ZennenShihonwariZeiritsu"
        Me.lblD3ZennenShihonwariZeiritsu.Size = New System.Drawing.Size(28, 18)
        Me.lblD3ZennenShihonwariZeiritsu.TabIndex = 2663
        Me.lblD3ZennenShihonwariZeiritsu.Text = "/100"
        '
        'lblD3ZennenFukakachiwariZeiritsu
        '
        appearance171.TextHAlignAsString = "Center"
        appearance171.TextVAlignAsString = "Middle"
        Me.lblD3ZennenFukakachiwariZeiritsu.Appearance = appearance171
        Me.lblD3ZennenFukakachiwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenFukakachiwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ZennenFukakachiwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenFukakachiwariZeiritsu.Location = New System.Drawing.Point(360, 556)
        Me.lblD3ZennenFukakachiwariZeiritsu.Name = "lblD3ZennenFukakachiwariZeiritsu"
        Me.lblD3ZennenFukakachiwariZeiritsu.Size = New System.Drawing.Size(28, 18)
        Me.lblD3ZennenFukakachiwariZeiritsu.TabIndex = 2662
        Me.lblD3ZennenFukakachiwariZeiritsu.Text = "/100"
        '
        'lblD3ZennenShihonwariTotalNo
        '
        Me.lblD3ZennenShihonwariTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ZennenShihonwariTotalNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ZennenShihonwariTotalNo.IsEllipse = True
        Me.lblD3ZennenShihonwariTotalNo.Location = New System.Drawing.Point(160, 590)
        Me.lblD3ZennenShihonwariTotalNo.Name = "lblD3ZennenShihonwariTotalNo"
        Me.lblD3ZennenShihonwariTotalNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ZennenShihonwariTotalNo.TabIndex = 2661
        Me.lblD3ZennenShihonwariTotalNo.TabStop = False
        Me.lblD3ZennenShihonwariTotalNo.Text = "46"
        Me.lblD3ZennenShihonwariTotalNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3Shihonwari
        '
        appearance172.TextHAlignAsString = "Center"
        appearance172.TextVAlignAsString = "Middle"
        Me.lblD3Shihonwari.Appearance = appearance172
        Me.lblD3Shihonwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Shihonwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Shihonwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Shihonwari.Location = New System.Drawing.Point(3, 592)
        Me.lblD3Shihonwari.Name = "lblD3Shihonwari"
        Me.lblD3Shihonwari.Size = New System.Drawing.Size(16, 50)
        Me.lblD3Shihonwari.TabIndex = 2660
        Me.lblD3Shihonwari.Text = "資本割"
        '
        'lblD3Fukakachiwari
        '
        appearance173.TextHAlignAsString = "Center"
        appearance173.TextVAlignAsString = "Middle"
        Me.lblD3Fukakachiwari.Appearance = appearance173
        Me.lblD3Fukakachiwari.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3Fukakachiwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3Fukakachiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3Fukakachiwari.Location = New System.Drawing.Point(3, 520)
        Me.lblD3Fukakachiwari.Name = "lblD3Fukakachiwari"
        Me.lblD3Fukakachiwari.Size = New System.Drawing.Size(16, 54)
        Me.lblD3Fukakachiwari.TabIndex = 2659
        Me.lblD3Fukakachiwari.Text = "付加価値割"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.H_Bold
        Me.JalnorexLine22.Location = New System.Drawing.Point(20, 617)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(484, 1)
        Me.JalnorexLine22.TabIndex = 2658
        Me.JalnorexLine22.TabStop = False
        '
        'lblD3ZennenFukakachiwariKazei
        '
        appearance174.TextVAlignAsString = "Middle"
        Me.lblD3ZennenFukakachiwariKazei.Appearance = appearance174
        Me.lblD3ZennenFukakachiwariKazei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ZennenFukakachiwariKazei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    End Sub

End Class
