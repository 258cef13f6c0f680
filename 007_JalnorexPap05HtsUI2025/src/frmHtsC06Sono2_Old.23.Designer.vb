Partial Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblNo60
        '
        Me.lblNo60.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo60.IsEllipse = True
        Me.lblNo60.Location = New System.Drawing.Point(110, 1470)
        Me.lblNo60.Name = "lblNo60"
        Me.lblNo60.Size = New System.Drawing.Size(20, 20)
        Me.lblNo60.TabIndex = 2817
        Me.lblNo60.TabStop = False
        Me.lblNo60.Text = "61"
        Me.lblNo60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtD3NofuJigyoZeiShunyuGaku
        '
        Me.txtD3NofuJigyoZeiShunyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3NofuJigyoZeiShunyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
        Me.txtD3NofuJigyoZeiShunyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtD3NofuJigyoZeiShunyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3NofuJigyoZeiShunyuGaku.Location = New System.Drawing.Point(392, 1470)
        Me.txtD3NofuJigyoZeiShunyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3NofuJigyoZeiShunyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3NofuJigyoZeiShunyuGaku.Name = "txtD3NofuJigyoZeiShunyuGaku"
        Me.txtD3NofuJigyoZeiShunyuGaku.ReadOnly = True
        Me.txtD3NofuJigyoZeiShunyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD3NofuJigyoZeiShunyuGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD3NofuJigyoZeiShunyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3NofuJigyoZeiShunyuGaku.TabIndex = 64
        Me.txtD3NofuJigyoZeiShunyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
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
        'lblTekiyo2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTekiyo2.Appearance = Appearance1
        Me.lblTekiyo2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo2.JustifyFull = True
        Me.lblTekiyo2.Location = New System.Drawing.Point(1, 1533)
        Me.lblTekiyo2.Name = "lblTekiyo2"
        Me.lblTekiyo2.Size = New System.Drawing.Size(183, 22)
        Me.lblTekiyo2.TabIndex = 2823
        Me.lblTekiyo2.Text = "　　摘要　　"
        '
        'lblNo61
        '
        Me.lblNo61.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo61.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo61.IsEllipse = True
        Me.lblNo61.Location = New System.Drawing.Point(363, 1470)
        Me.lblNo61.Name = "lblNo61"
        Me.lblNo61.Size = New System.Drawing.Size(20, 20)
        Me.lblNo61.TabIndex = 2824
        Me.lblNo61.TabStop = False
        Me.lblNo61.Text = "62"
        Me.lblNo61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNofuJigyoZeiMikomiGaku
        '
        Me.txtNofuJigyoZeiMikomiGaku.BackColor = System.Drawing.Color.White
        Me.txtNofuJigyoZeiMikomiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuJigyoZeiMikomiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtNofuJigyoZeiMikomiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuJigyoZeiMikomiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuJigyoZeiMikomiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuJigyoZeiMikomiGaku.TabIndex = 65
        Me.txtNofuJigyoZeiMikomiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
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
        Me.txtSashihikiJigyoZei.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtSashihikiJigyoZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSashihikiJigyoZei.Size = New System.Drawing.Size(108, 20)
        Me.txtSashihikiJigyoZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiJigyoZei.TabIndex = 2830
        Me.txtSashihikiJigyoZei.TabStop = False
        Me.txtSashihikiJigyoZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiJigyoZei.Value = Nothing
        '
        'lblNo62
        '
        Me.lblNo62.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo62.IsEllipse = True
        Me.lblNo62.Location = New System.Drawing.Point(110, 1502)
        Me.lblNo62.Name = "lblNo62"
        Me.lblNo62.Size = New System.Drawing.Size(20, 20)
        Me.lblNo62.TabIndex = 2831
        Me.lblNo62.TabStop = False
        Me.lblNo62.Text = "63"
        Me.lblNo62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lblNo63
        '
        Me.lblNo63.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo63.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo63.IsEllipse = True
        Me.lblNo63.Location = New System.Drawing.Point(363, 1502)
        Me.lblNo63.Name = "lblNo63"
        Me.lblNo63.Size = New System.Drawing.Size(20, 20)
        Me.lblNo63.TabIndex = 2847
        Me.lblNo63.TabStop = False
        Me.lblNo63.Text = "64"
        Me.lblNo63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'lblPct64
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblPct64.Appearance = Appearance6
        Me.lblPct64.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct64.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct64.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct64.Location = New System.Drawing.Point(359, 1567)
        Me.lblPct64.Name = "lblPct64"
        Me.lblPct64.Size = New System.Drawing.Size(28, 18)
        Me.lblPct64.TabIndex = 2854
        Me.lblPct64.Text = "/100"
        '
        'txtShotokuwariKazei
        '
        Me.txtShotokuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtShotokuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariKazei.TabIndex = 2852
        Me.txtShotokuwariKazei.TabStop = False
        Me.txtShotokuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuwariKazei.Value = Nothing
        '
        'txtShotokuwariZeigaku
        '
        Me.txtShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuwariZeigaku.TabIndex = 2853
        Me.txtShotokuwariZeigaku.TabStop = False
        Me.txtShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShotokuwariZeigaku.Value = Nothing
        '
        'lblNo64
        '
        Me.lblNo64.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo64.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo64.IsEllipse = True
        Me.lblNo64.Location = New System.Drawing.Point(159, 1566)
        Me.lblNo64.Name = "lblNo64"
        Me.lblNo64.Size = New System.Drawing.Size(20, 20)
        Me.lblNo64.TabIndex = 2858
        Me.lblNo64.TabStop = False
        Me.lblNo64.Text = "65"
        Me.lblNo64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo65
        '
        Me.lblNo65.Enabled = False
        Me.lblNo65.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo65.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo65.IsEllipse = True
        Me.lblNo65.Location = New System.Drawing.Point(159, 1598)
        Me.lblNo65.Name = "lblNo65"
        Me.lblNo65.Size = New System.Drawing.Size(20, 20)
        Me.lblNo65.TabIndex = 2859
        Me.lblNo65.TabStop = False
        Me.lblNo65.Text = "66"
        Me.lblNo65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPct66
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblPct66.Appearance = Appearance7
        Me.lblPct66.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct66.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct66.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct66.Location = New System.Drawing.Point(359, 1631)
        Me.lblPct66.Name = "lblPct66"
        Me.lblPct66.Size = New System.Drawing.Size(28, 18)
        Me.lblPct66.TabIndex = 2864
        Me.lblPct66.Text = "/100"
        '
        'txtShunyuwariKazei
        '
        Me.txtShunyuwariKazei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariKazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariKazei.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtShunyuwariKazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuwariKazei.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariKazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariKazei.TabIndex = 2862
        Me.txtShunyuwariKazei.TabStop = False
        Me.txtShunyuwariKazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShunyuwariKazei.Value = Nothing
        '
        'txtShunyuwariZeigaku
        '
        Me.txtShunyuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.TextToMin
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
        Me.txtShunyuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuwariZeigaku.TabIndex = 2865
        Me.txtShunyuwariZeigaku.TabStop = False
        Me.txtShunyuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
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

    End Sub


End Class
