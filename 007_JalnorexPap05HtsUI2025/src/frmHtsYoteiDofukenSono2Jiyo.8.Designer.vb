Partial Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance472 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance458 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance462 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtD1ShotokuwariZeiritsu
        '
        Me.txtD1ShotokuwariZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariZeiritsu.Location = New System.Drawing.Point(304, 1070)
        Me.txtD1ShotokuwariZeiritsu.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtD1ShotokuwariZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariZeiritsu.Name = "txtD1ShotokuwariZeiritsu"
        Me.txtD1ShotokuwariZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtD1ShotokuwariZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeiritsu.TabIndex = 39
        Me.txtD1ShotokuwariZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtD1ShotokuwariZeiritsu.Value = Nothing
        '
        'txtD1ShotokuwariKazei
        '
        Me.txtD1ShotokuwariKazei.BackColor = System.Drawing.Color.White
        Me.txtD1ShotokuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtD1ShotokuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ShotokuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ShotokuwariKazei.Location = New System.Drawing.Point(191, 1070)
        Me.txtD1ShotokuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariKazei.Name = "txtD1ShotokuwariKazei"
        Me.txtD1ShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD1ShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariKazei.TabIndex = 38
        Me.txtD1ShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtD1ShotokuwariKazei.Value = Nothing
        '
        'lblD2ShotokuwariKazei1
        '
        Appearance472.TextVAlignAsString = "Middle"
        Me.lblD2ShotokuwariKazei1.Appearance = Appearance472
        Me.lblD2ShotokuwariKazei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD2ShotokuwariKazei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD2ShotokuwariKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD2ShotokuwariKazei1.JustifyFull = True
        Me.lblD2ShotokuwariKazei1.Location = New System.Drawing.Point(3, 1102)
        Me.lblD2ShotokuwariKazei1.Name = "lblD2ShotokuwariKazei1"
        Me.lblD2ShotokuwariKazei1.Size = New System.Drawing.Size(160, 15)
        Me.lblD2ShotokuwariKazei1.TabIndex = 2537
        Me.lblD2ShotokuwariKazei1.Text = "法第72条の2第1項第2号に掲げる事業の"
        '
        'lblD1ShotokuwariKazei1
        '
        Appearance458.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariKazei1.Appearance = Appearance458
        Me.lblD1ShotokuwariKazei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariKazei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariKazei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        Me.lblD1ShotokuwariKazei1.JustifyFull = True
        Me.lblD1ShotokuwariKazei1.Location = New System.Drawing.Point(3, 1065)
        Me.lblD1ShotokuwariKazei1.Name = "lblD1ShotokuwariKazei1"
        Me.lblD1ShotokuwariKazei1.Size = New System.Drawing.Size(160, 15)
        Me.lblD1ShotokuwariKazei1.TabIndex = 2536
        Me.lblD1ShotokuwariKazei1.Text = "法第72条の2第1項第1号に掲げる事業の"
        '
        'lblD2ShotokuwariKazeiNo
        '
        Me.lblD2ShotokuwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD2ShotokuwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD2ShotokuwariKazeiNo.IsEllipse = True
        Me.lblD2ShotokuwariKazeiNo.Location = New System.Drawing.Point(166, 1107)
        Me.lblD2ShotokuwariKazeiNo.Name = "lblD2ShotokuwariKazeiNo"
        Me.lblD2ShotokuwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD2ShotokuwariKazeiNo.TabIndex = 2535
        Me.lblD2ShotokuwariKazeiNo.TabStop = False
        Me.lblD2ShotokuwariKazeiNo.Text = "64"
        Me.lblD2ShotokuwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShotokuwariKazeiNo
        '
        Me.lblD1ShotokuwariKazeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariKazeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShotokuwariKazeiNo.IsEllipse = True
        Me.lblD1ShotokuwariKazeiNo.Location = New System.Drawing.Point(166, 1070)
        Me.lblD1ShotokuwariKazeiNo.Name = "lblD1ShotokuwariKazeiNo"
        Me.lblD1ShotokuwariKazeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShotokuwariKazeiNo.TabIndex = 2534
        Me.lblD1ShotokuwariKazeiNo.TabStop = False
        Me.lblD1ShotokuwariKazeiNo.Text = "63"
        Me.lblD1ShotokuwariKazeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolidLine
        Me.JalnorexLine127.Location = New System.Drawing.Point(0, 1098)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine127.TabIndex = 2533
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolidLine
        Me.JalnorexLine125.Location = New System.Drawing.Point(0, 1061)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine125.TabIndex = 2531
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleSolidLine
        Me.JalnorexLine124.Location = New System.Drawing.Point(301, 1032)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(1, 140)
        Me.JalnorexLine124.TabIndex = 2530
        Me.JalnorexLine124.TabStop = False
        '
        'JalnorexLine123
        '
        Me.JalnorexLine123.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleSolidLine
        Me.JalnorexLine123.Location = New System.Drawing.Point(120, 896)
        Me.JalnorexLine123.Name = "JalnorexLine123"
        Me.JalnorexLine123.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine123.TabIndex = 2529
        Me.JalnorexLine123.TabStop = False
        '
        'JalnorexLine122
        '
        Me.JalnorexLine122.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleSolidLine
        Me.JalnorexLine122.Location = New System.Drawing.Point(148, 896)
        Me.JalnorexLine122.Name = "JalnorexLine122"
        Me.JalnorexLine122.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine122.TabIndex = 2528
        Me.JalnorexLine122.TabStop = False
        '
        'lblZeigaku2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblZeigaku2.Appearance = Appearance23
        Me.lblZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku2.JustifyFull = True
        Me.lblZeigaku2.Location = New System.Drawing.Point(396, 1036)
        Me.lblZeigaku2.Name = "lblZeigaku2"
        Me.lblZeigaku2.Size = New System.Drawing.Size(104, 22)
        Me.lblZeigaku2.TabIndex = 2524
        Me.lblZeigaku2.Text = "　税額　"
        '
        'lblZeiritsu2
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblZeiritsu2.Appearance = Appearance18
        Me.lblZeiritsu2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu2.Location = New System.Drawing.Point(308, 1036)
        Me.lblZeiritsu2.Name = "lblZeiritsu2"
        Me.lblZeiritsu2.Size = New System.Drawing.Size(76, 22)
        Me.lblZeiritsu2.TabIndex = 2523
        Me.lblZeiritsu2.Text = "税率( /100)"
        '
        'lblKazeihyojun2
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKazeihyojun2.Appearance = Appearance21
        Me.lblKazeihyojun2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeihyojun2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeihyojun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeihyojun2.JustifyFull = True
        Me.lblKazeihyojun2.Location = New System.Drawing.Point(193, 1036)
        Me.lblKazeihyojun2.Name = "lblKazeihyojun2"
        Me.lblKazeihyojun2.Size = New System.Drawing.Size(104, 22)
        Me.lblKazeihyojun2.TabIndex = 2522
        Me.lblKazeihyojun2.Text = "　課税標準　"
        '
        'lblTekiyo2
        '
        Appearance462.TextHAlignAsString = "Center"
        Appearance462.TextVAlignAsString = "Middle"
        Me.lblTekiyo2.Appearance = Appearance462
        Me.lblTekiyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo2.JustifyFull = True
        Me.lblTekiyo2.Location = New System.Drawing.Point(15, 1036)
        Me.lblTekiyo2.Name = "lblTekiyo2"
        Me.lblTekiyo2.Size = New System.Drawing.Size(160, 22)
        Me.lblTekiyo2.TabIndex = 2521
        Me.lblTekiyo2.Text = "　摘要　"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolidLine
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 1032)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine52.TabIndex = 2520
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalSolidLine
        Me.JalnorexLine105.Location = New System.Drawing.Point(1, 162)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine105.TabIndex = 2305
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleSolidLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(300, 34)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 30)
        Me.JalnorexLine43.TabIndex = 1731
        Me.JalnorexLine43.TabStop = False
        '
        'txtZennenSozeiJoyaku
        '
        Me.txtZennenSozeiJoyaku.BackColor = System.Drawing.Color.White
        Me.txtZennenSozeiJoyaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenSozeiJoyaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenSozeiJoyaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenSozeiJoyaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenSozeiJoyaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenSozeiJoyaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenSozeiJoyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenSozeiJoyaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenSozeiJoyaku.Location = New System.Drawing.Point(394, 814)
        Me.txtZennenSozeiJoyaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenSozeiJoyaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenSozeiJoyaku.Name = "txtZennenSozeiJoyaku"
        Me.txtZennenSozeiJoyaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenSozeiJoyaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenSozeiJoyaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenSozeiJoyaku.TabIndex = 30
        Me.txtZennenSozeiJoyaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenSozeiJoyaku.Value = Nothing
        '
        'txtZennenKasouKeiri
        '
        Me.txtZennenKasouKeiri.BackColor = System.Drawing.Color.White
        Me.txtZennenKasouKeiri.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenKasouKeiri.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenKasouKeiri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenKasouKeiri.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenKasouKeiri.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenKasouKeiri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenKasouKeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenKasouKeiri.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenKasouKeiri.Location = New System.Drawing.Point(394, 784)
        Me.txtZennenKasouKeiri.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenKasouKeiri.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenKasouKeiri.Name = "txtZennenKasouKeiri"
        Me.txtZennenKasouKeiri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenKasouKeiri.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenKasouKeiri.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenKasouKeiri.TabIndex = 29
        Me.txtZennenKasouKeiri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenKasouKeiri.Value = Nothing
        '
        'txtZennenMeisaiSozeiJoyaku
        '
        Me.txtZennenMeisaiSozeiJoyaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiSozeiJoyaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiSozeiJoyaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiSozeiJoyaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiSozeiJoyaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiSozeiJoyaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiSozeiJoyaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiSozeiJoyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiSozeiJoyaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiSozeiJoyaku.Location = New System.Drawing.Point(713, 310)
        Me.txtZennenMeisaiSozeiJoyaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiSozeiJoyaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiSozeiJoyaku.Name = "txtZennenMeisaiSozeiJoyaku"
        Me.txtZennenMeisaiSozeiJoyaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiSozeiJoyaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiSozeiJoyaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiSozeiJoyaku.TabIndex = 51
        Me.txtZennenMeisaiSozeiJoyaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiSozeiJoyaku.Value = Nothing
        '
        'txtZennenMeisaiForeignShotokuKojoGaku
        '
        Me.txtZennenMeisaiForeignShotokuKojoGaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiForeignShotokuKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Location = New System.Drawing.Point(713, 205)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Name = "txtZennenMeisaiForeignShotokuKojoGaku"
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TabIndex = 48
        Me.txtZennenMeisaiForeignShotokuKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiForeignShotokuKojoGaku.Value = Nothing
        '
        'txtZennenMeisaiKasouKeiri
        '
        Me.txtZennenMeisaiKasouKeiri.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiKasouKeiri.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiKasouKeiri.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiKasouKeiri.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiKasouKeiri.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiKasouKeiri.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiKasouKeiri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiKasouKeiri.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiKasouKeiri.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiKasouKeiri.Location = New System.Drawing.Point(713, 275)
        Me.txtZennenMeisaiKasouKeiri.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiKasouKeiri.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiKasouKeiri.Name = "txtZennenMeisaiKasouKeiri"
        Me.txtZennenMeisaiKasouKeiri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiKasouKeiri.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiKasouKeiri.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiKasouKeiri.TabIndex = 50
        Me.txtZennenMeisaiKasouKeiri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiKasouKeiri.Value = Nothing
        '
        'txtZennenMeisaiGaikokuHojinKojo
        '
        Me.txtZennenMeisaiGaikokuHojinKojo.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiGaikokuHojinKojo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiGaikokuHojinKojo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiGaikokuHojinKojo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiGaikokuHojinKojo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiGaikokuHojinKojo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiGaikokuHojinKojo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiGaikokuHojinKojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiGaikokuHojinKojo.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiGaikokuHojinKojo.Location = New System.Drawing.Point(713, 240)
        Me.txtZennenMeisaiGaikokuHojinKojo.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiGaikokuHojinKojo.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiGaikokuHojinKojo.Name = "txtZennenMeisaiGaikokuHojinKojo"
        Me.txtZennenMeisaiGaikokuHojinKojo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiGaikokuHojinKojo.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiGaikokuHojinKojo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiGaikokuHojinKojo.TabIndex = 49
        Me.txtZennenMeisaiGaikokuHojinKojo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiGaikokuHojinKojo.Value = Nothing
        '
        'txtZennenMeisaiHojinzeiWarigaku
        '
        Me.txtZennenMeisaiHojinzeiWarigaku.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiHojinzeiWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiHojinzeiWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiHojinzeiWarigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiHojinzeiWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiHojinzeiWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiHojinzeiWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiHojinzeiWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiHojinzeiWarigaku.Location = New System.Drawing.Point(713, 100)
        Me.txtZennenMeisaiHojinzeiWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiHojinzeiWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiHojinzeiWarigaku.Name = "txtZennenMeisaiHojinzeiWarigaku"
        Me.txtZennenMeisaiHojinzeiWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiHojinzeiWarigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtZennenMeisaiHojinzeiWarigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiHojinzeiWarigaku.TabIndex = 46
        Me.txtZennenMeisaiHojinzeiWarigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtZennenMeisaiHojinzeiWarigaku.Value = Nothing
        '
        'txtZennenMeisaiHojinzeiKobetu
        '
        Me.txtZennenMeisaiHojinzeiKobetu.BackColor = System.Drawing.Color.White
        Me.txtZennenMeisaiHojinzeiKobetu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZennenMeisaiHojinzeiKobetu.ClearAction = GrapeCity.Win.Input.ClearAction.ValueEmpty
        Me.txtZennenMeisaiHojinzeiKobetu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZennenMeisaiHojinzeiKobetu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtZennenMeisaiHojinzeiKobetu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiHojinzeiKobetu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZennenMeisaiHojinzeiKobetu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZennenMeisaiHojinzeiKobetu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZennenMeisaiHojinzeiKobetu.Location = New System.Drawing.Point(713, 66)
        Me.txtZennenMeisaiHojinzeiKobetu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZennenMeisaiHojinzeiKobetu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZennenMeisaiHojinzeiKobetu.Name = "txtZennenMeisaiHojinzeiKobetu"
        Me.txtZennenMeisaiHojinzeiKobetu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtZennenMeisaiHojinzeiKobetu.Size = New System.Drawing.Size(108, 20)
    End Sub

End Class
