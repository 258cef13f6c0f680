Partial Class frmHtsC06Sono2
    Inherits frmHtsTreePageBase

    Friend WithEvents lblTotalChihohojin2 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin4 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTotalChihohojin6 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'txtD3NofuJigyoZeiShunyuGaku
        '
        Me.txtD3NofuJigyoZeiShunyuGaku.Name = "txtD3NofuJigyoZeiShunyuGaku"
        Me.txtD3NofuJigyoZeiShunyuGaku.ReadOnly = True
        Me.txtD3NofuJigyoZeiShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.TabIndex = 64
        Me.txtD3NofuJigyoZeiShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD3NofuJigyoZeiShunyuGaku.Value = Nothing
        '
        'JalnorexLine185
        '
        Me.JalnorexLine185.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine185.Location = New System.Drawing.Point(253, 1432)
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine185.TabIndex = 2819
        Me.JalnorexLine185.TabStop = False
        '
        'JalnorexLine186
        '
        Me.JalnorexLine186.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine186.Location = New System.Drawing.Point(2, 1527)
        Me.JalnorexLine186.Name = "JalnorexLine186"
        Me.JalnorexLine186.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine186.TabIndex = 2820
        Me.JalnorexLine186.TabStop = False
        '
        'lblNofuJigyoZeiMikomiGaku1
        '
        Me.lblNofuJigyoZeiMikomiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuJigyoZeiMikomiGaku1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuJigyoZeiMikomiGaku1.IsEllipse = True
        Me.lblNofuJigyoZeiMikomiGaku1.Location = New System.Drawing.Point(5, 1505)
        Me.lblNofuJigyoZeiMikomiGaku1.Name = "lblNofuJigyoZeiMikomiGaku1"
        Me.lblNofuJigyoZeiMikomiGaku1.Size = New System.Drawing.Size(16, 16)
        Me.lblNofuJigyoZeiMikomiGaku1.TabIndex = 2822
        Me.lblNofuJigyoZeiMikomiGaku1.TabStop = False
        Me.lblNofuJigyoZeiMikomiGaku1.Text = "54"
        Me.lblNofuJigyoZeiMikomiGaku1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ApplicableLabel2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.ApplicableLabel2.Appearance = Appearance1
        Me.ApplicableLabel2.BackColorInternal = System.Drawing.Color.Transparent
        Me.ApplicableLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.ApplicableLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ApplicableLabel2.JustifyFull = True
        Me.ApplicableLabel2.Location = New System.Drawing.Point(1, 1533)
        Me.ApplicableLabel2.Name = "ApplicableLabel2"
        Me.ApplicableLabel2.Size = New System.Drawing.Size(183, 22)
        Me.ApplicableLabel2.TabIndex = 2823
        Me.ApplicableLabel2.Text = "　　摘要　　"
        '
        'ItemNumberLabel61
        '
        Me.ItemNumberLabel61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel61.IsEllipse = True
        Me.ItemNumberLabel61.Location = New System.Drawing.Point(363, 1470)
        Me.ItemNumberLabel61.Name = "ItemNumberLabel61"
        Me.ItemNumberLabel61.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel61.TabIndex = 2824
        Me.ItemNumberLabel61.TabStop = False
        Me.ItemNumberLabel61.Text = "62"
        Me.ItemNumberLabel61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuJigyoZeiMikomiGaku
        '
        Me.txtNofuJigyoZeiMikomiGaku.BackColor = System.Drawing.Color.White
        Me.txtNofuJigyoZeiMikomiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuJigyoZeiMikomiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtNofuJigyoZeiMikomiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuJigyoZeiMikomiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNofuJigyoZeiMikomiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiMikomiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiMikomiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuJigyoZeiMikomiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuJigyoZeiMikomiGaku.Location = New System.Drawing.Point(140, 1502)
        Me.txtNofuJigyoZeiMikomiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuJigyoZeiMikomiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuJigyoZeiMikomiGaku.Name = "txtNofuJigyoZeiMikomiGaku"
        Me.txtNofuJigyoZeiMikomiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNofuJigyoZeiMikomiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuJigyoZeiMikomiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiMikomiGaku.TabIndex = 65
        Me.txtNofuJigyoZeiMikomiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuJigyoZeiMikomiGaku.Value = Nothing
        '
        'lblSashihikiJigyoZei1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZei1.Appearance = Appearance2
        Me.lblSashihikiJigyoZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiJigyoZei1.JustifyFull = True
        Me.lblSashihikiJigyoZei1.Location = New System.Drawing.Point(277, 1499)
        Me.lblSashihikiJigyoZei1.Name = "lblSashihikiJigyoZei1"
        Me.lblSashihikiJigyoZei1.Size = New System.Drawing.Size(58, 14)
        Me.lblSashihikiJigyoZei1.TabIndex = 2826
        Me.lblSashihikiJigyoZei1.Text = "差　引"
        '
        'lblSashihikiJigyoZei2
        '
        Me.lblSashihikiJigyoZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZei2.IsEllipse = True
        Me.lblSashihikiJigyoZei2.Location = New System.Drawing.Point(286, 1513)
        Me.lblSashihikiJigyoZei2.Name = "lblSashihikiJigyoZei2"
        Me.lblSashihikiJigyoZei2.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZei2.TabIndex = 2827
        Me.lblSashihikiJigyoZei2.TabStop = False
        Me.lblSashihikiJigyoZei2.Text = "54"
        Me.lblSashihikiJigyoZei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSashihikiJigyoZei3
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSashihikiJigyoZei3.Appearance = Appearance3
        Me.lblSashihikiJigyoZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiJigyoZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiJigyoZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZei3.Location = New System.Drawing.Point(301, 1513)
        Me.lblSashihikiJigyoZei3.Name = "lblSashihikiJigyoZei3"
        Me.lblSashihikiJigyoZei3.Size = New System.Drawing.Size(12, 10)
        Me.lblSashihikiJigyoZei3.TabIndex = 2828
        Me.lblSashihikiJigyoZei3.Text = "－"
        '
        'lblSashihikiJigyoZei4
        '
        Me.lblSashihikiJigyoZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblSashihikiJigyoZei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSashihikiJigyoZei4.IsEllipse = True
        Me.lblSashihikiJigyoZei4.Location = New System.Drawing.Point(317, 1513)
        Me.lblSashihikiJigyoZei4.Name = "lblSashihikiJigyoZei4"
        Me.lblSashihikiJigyoZei4.Size = New System.Drawing.Size(12, 12)
        Me.lblSashihikiJigyoZei4.TabIndex = 2829
        Me.lblSashihikiJigyoZei4.TabStop = False
        Me.lblSashihikiJigyoZei4.Text = "63"
        Me.lblSashihikiJigyoZei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSashihikiJigyoZei
        '
        Me.txtSashihikiJigyoZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiJigyoZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtSashihikiJigyoZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiJigyoZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiJigyoZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiJigyoZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiJigyoZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiJigyoZei.Location = New System.Drawing.Point(392, 1502)
        Me.txtSashihikiJigyoZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiJigyoZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiJigyoZei.Name = "txtSashihikiJigyoZei"
        Me.txtSashihikiJigyoZei.ReadOnly = True
        Me.txtSashihikiJigyoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiJigyoZei.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiJigyoZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZei.TabIndex = 2830
        Me.txtSashihikiJigyoZei.TabStop = False
        Me.txtSashihikiJigyoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiJigyoZei.Value = Nothing
        '
        'ItemNumberLabel62
        '
        Me.ItemNumberLabel62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel62.IsEllipse = True
        Me.ItemNumberLabel62.Location = New System.Drawing.Point(110, 1502)
        Me.ItemNumberLabel62.Name = "ItemNumberLabel62"
        Me.ItemNumberLabel62.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel62.TabIndex = 2831
        Me.ItemNumberLabel62.TabStop = False
        Me.ItemNumberLabel62.Text = "63"
        Me.ItemNumberLabel62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKazeiHyojun2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun2.Appearance = Appearance4
        Me.lblKazeiHyojun2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun2.JustifyFull = True
        Me.lblKazeiHyojun2.Location = New System.Drawing.Point(183, 1533)
        Me.lblKazeiHyojun2.Name = "lblKazeiHyojun2"
        Me.lblKazeiHyojun2.Size = New System.Drawing.Size(113, 22)
        Me.lblKazeiHyojun2.TabIndex = 2833
        Me.lblKazeiHyojun2.Text = "　課税標準　"
        '
        'JalnorexLine216
        '
        Me.JalnorexLine216.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine216.Location = New System.Drawing.Point(1, 1559)
        Me.JalnorexLine216.Name = "JalnorexLine216"
        Me.JalnorexLine216.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine216.TabIndex = 2835
        Me.JalnorexLine216.TabStop = False
        '
        'JalnorexLine187
        '
        Me.JalnorexLine187.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine187.Location = New System.Drawing.Point(181, 1528)
        Me.JalnorexLine187.Name = "JalnorexLine187"
        Me.JalnorexLine187.Size = New System.Drawing.Size(1, 128)
        Me.JalnorexLine187.TabIndex = 2836
        Me.JalnorexLine187.TabStop = False
        '
        'lblShotokuwariKazei2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblShotokuwariKazei2.Appearance = Appearance5
        Me.lblShotokuwariKazei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShotokuwariKazei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblShotokuwariKazei2.JustifyFull = True
        Me.lblShotokuwariKazei2.Location = New System.Drawing.Point(3, 1577)
        Me.lblShotokuwariKazei2.Name = "lblShotokuwariKazei2"
        Me.lblShotokuwariKazei2.Size = New System.Drawing.Size(151, 10)
        Me.lblShotokuwariKazei2.TabIndex = 2845
        Me.lblShotokuwariKazei2.Text = "所得割に係る特別法人事業税額"
        '
        'JalnorexLine189
        '
        Me.JalnorexLine189.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine189.Location = New System.Drawing.Point(299, 1528)
        Me.JalnorexLine189.Name = "JalnorexLine189"
        Me.JalnorexLine189.Size = New System.Drawing.Size(1, 128)
        Me.JalnorexLine189.TabIndex = 2846
        Me.JalnorexLine189.TabStop = False
        '
        'ItemNumberLabel63
        '
        Me.ItemNumberLabel63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel63.IsEllipse = True
        Me.ItemNumberLabel63.Location = New System.Drawing.Point(363, 1502)
        Me.ItemNumberLabel63.Name = "ItemNumberLabel63"
        Me.ItemNumberLabel63.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel63.TabIndex = 2847
        Me.ItemNumberLabel63.TabStop = False
        Me.ItemNumberLabel63.Text = "64"
        Me.ItemNumberLabel63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine190.Location = New System.Drawing.Point(157, 1560)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine190.TabIndex = 2848
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine191.Location = New System.Drawing.Point(2, 1591)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine191.TabIndex = 2849
        Me.JalnorexLine191.TabStop = False
        '
        'JalnorexLine193
        '
        Me.JalnorexLine193.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine193.Location = New System.Drawing.Point(2, 1655)
        Me.JalnorexLine193.Name = "JalnorexLine193"
        Me.JalnorexLine193.Size = New System.Drawing.Size(503, 1)
        Me.JalnorexLine193.TabIndex = 2851
        Me.JalnorexLine193.TabStop = False
        '
        'PercentLabel64
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.PercentLabel64.Appearance = Appearance6
        Me.PercentLabel64.BackColorInternal = System.Drawing.Color.Transparent
        Me.PercentLabel64.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentLabel64.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PercentLabel64.Location = New System.Drawing.Point(359, 1567)
        Me.PercentLabel64.Name = "PercentLabel64"
        Me.PercentLabel64.Size = New System.Drawing.Size(28, 18)
        Me.PercentLabel64.TabIndex = 2854
        Me.PercentLabel64.Text = "/100"
        '
        'txtShotokuwariKazei
        '
        Me.txtShotokuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariKazei.Location = New System.Drawing.Point(187, 1566)
        Me.txtShotokuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuwariKazei.Name = "txtShotokuwariKazei"
        Me.txtShotokuwariKazei.ReadOnly = True
        Me.txtShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariKazei.TabIndex = 2852
        Me.txtShotokuwariKazei.TabStop = False
        Me.txtShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuwariKazei.Value = Nothing
        '
        'txtShotokuwariZeigaku
        '
        Me.txtShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuwariZeigaku.Location = New System.Drawing.Point(392, 1566)
        Me.txtShotokuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuwariZeigaku.Name = "txtShotokuwariZeigaku"
        Me.txtShotokuwariZeigaku.ReadOnly = True
        Me.txtShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeigaku.TabIndex = 2853
        Me.txtShotokuwariZeigaku.TabStop = False
        Me.txtShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuwariZeigaku.Value = Nothing
        '
        'ItemNumberLabel64
        '
        Me.ItemNumberLabel64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel64.IsEllipse = True
        Me.ItemNumberLabel64.Location = New System.Drawing.Point(159, 1566)
        Me.ItemNumberLabel64.Name = "ItemNumberLabel64"
        Me.ItemNumberLabel64.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel64.TabIndex = 2858
        Me.ItemNumberLabel64.TabStop = False
        Me.ItemNumberLabel64.Text = "65"
        Me.ItemNumberLabel64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ItemNumberLabel65
        '
        Me.ItemNumberLabel65.Enabled = False
        Me.ItemNumberLabel65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ItemNumberLabel65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ItemNumberLabel65.IsEllipse = True
        Me.ItemNumberLabel65.Location = New System.Drawing.Point(159, 1598)
        Me.ItemNumberLabel65.Name = "ItemNumberLabel65"
        Me.ItemNumberLabel65.Size = New System.Drawing.Size(20, 20)
        Me.ItemNumberLabel65.TabIndex = 2859
        Me.ItemNumberLabel65.TabStop = False
        Me.ItemNumberLabel65.Text = "66"
        Me.ItemNumberLabel65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PercentLabel66
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.PercentLabel66.Appearance = Appearance7
        Me.PercentLabel66.BackColorInternal = System.Drawing.Color.Transparent
        Me.PercentLabel66.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.PercentLabel66.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PercentLabel66.Location = New System.Drawing.Point(359, 1631)
        Me.PercentLabel66.Name = "PercentLabel66"
        Me.PercentLabel66.Size = New System.Drawing.Size(28, 18)
        Me.PercentLabel66.TabIndex = 2864
        Me.PercentLabel66.Text = "/100"
        '
        'txtShunyuwariKazei
        '
        Me.txtShunyuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShunyuwariKazei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariKazei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariKazei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuwariKazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariKazei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariKazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariKazei.Location = New System.Drawing.Point(187, 1630)
        Me.txtShunyuwariKazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuwariKazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuwariKazei.Name = "txtShunyuwariKazei"
        Me.txtShunyuwariKazei.ReadOnly = True
        Me.txtShunyuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariKazei.TabIndex = 2862
        Me.txtShunyuwariKazei.TabStop = False
        Me.txtShunyuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuwariKazei.Value = Nothing
        '
        'txtShunyuwariZeigaku
        '
        Me.txtShunyuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShunyuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuwariZeigaku.Location = New System.Drawing.Point(392, 1630)
        Me.txtShunyuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuwariZeigaku.Name = "txtShunyuwariZeigaku"
        Me.txtShunyuwariZeigaku.ReadOnly = True
        Me.txtShunyuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShunyuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.TabIndex = 2865
        Me.txtShunyuwariZeigaku.TabStop = False
        Me.txtShunyuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShunyuwariZeigaku.Value = Nothing
        '
        'JalnorexLine195
        '
        Me.JalnorexLine195.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine195.Location = New System.Drawing.Point(2, 1687)
        Me.JalnorexLine195.Name = "JalnorexLine195"
        Me.JalnorexLine195.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine195.TabIndex = 2867
        Me.JalnorexLine195.TabStop = False
        '
        'lblTotalChihohojin1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTotalChihohojin1.Appearance = Appearance8
        Me.lblTotalChihohojin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohojin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohojin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin1.JustifyFull = True
        Me.lblTotalChihohojin1.Location = New System.Drawing.Point(4, 1662)
        Me.lblTotalChihohojin1.Name = "lblTotalChihohojin1"
        Me.lblTotalChihohojin1.Size = New System.Drawing.Size(136, 20)
        Me.lblTotalChihohojin1.TabIndex = 2869
        Me.lblTotalChihohojin1.Text = "合計特別法人事業税額"
        '
        'lblTotalChihohojin2
        '
        Me.lblTotalChihohojin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohojin2.IsEllipse = True
        Me.lblTotalChihohojin2.Location = New System.Drawing.Point(159, 1662)
        Me.lblTotalChihohojin2.Name = "lblTotalChihohojin2"
        Me.lblTotalChihohojin2.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohojin2.TabIndex = 2870
        Me.lblTotalChihohojin2.TabStop = False
        Me.lblTotalChihohojin2.Text = "65"
        Me.lblTotalChihohojin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohojin4
        '
        Me.lblTotalChihohojin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohojin4.IsEllipse = True
        Me.lblTotalChihohojin4.Location = New System.Drawing.Point(201, 1662)
        Me.lblTotalChihohojin4.Name = "lblTotalChihohojin4"
        Me.lblTotalChihohojin4.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohojin4.TabIndex = 2871
        Me.lblTotalChihohojin4.TabStop = False
        Me.lblTotalChihohojin4.Text = "66"
        Me.lblTotalChihohojin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohojin6
        '
        Me.lblTotalChihohojin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohojin6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohojin6.IsEllipse = True
        Me.lblTotalChihohojin6.Location = New System.Drawing.Point(246, 1662)
        Me.lblTotalChihohojin6.Name = "lblTotalChihohojin6"
        Me.lblTotalChihohojin6.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohojin6.TabIndex = 2872
        Me.lblTotalChihohojin6.TabStop = False
        Me.lblTotalChihohojin6.Text = "67"
        Me.lblTotalChihohojin6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub

End Class
