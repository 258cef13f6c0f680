Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Const
Imports Jalnorex.Pap05.Framework.Utility

Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance92 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance93 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance94 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance95 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance96 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblKbn
        '
        Me.lblKbn.Location = New System.Drawing.Point(4, 587)
        Me.lblKbn.Name = "lblKbn"
        Me.lblKbn.Size = New System.Drawing.Size(170, 34)
        Me.lblKbn.TabIndex = 1866
        Me.lblKbn.Text = "　区　分　"
        '
        'lblSashihikiKimatsu1
        '
        Appearance81.TextVAlignAsString = "Middle"
        Me.lblSashihikiKimatsu1.Appearance = Appearance81
        Me.lblSashihikiKimatsu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiKimatsu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiKimatsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKimatsu1.Location = New System.Drawing.Point(679, 587)
        Me.lblSashihikiKimatsu1.Name = "lblSashihikiKimatsu1"
        Me.lblSashihikiKimatsu1.Size = New System.Drawing.Size(146, 16)
        Me.lblSashihikiKimatsu1.TabIndex = 1865
        Me.lblSashihikiKimatsu1.Text = "差引期末現在の金額"
        '
        'lblKishuGenzai
        '
        Appearance82.TextVAlignAsString = "Middle"
        Me.lblKishuGenzai.Appearance = Appearance82
        Me.lblKishuGenzai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKishuGenzai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKishuGenzai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKishuGenzai.JustifyFull = True
        Me.lblKishuGenzai.Location = New System.Drawing.Point(192, 587)
        Me.lblKishuGenzai.Name = "lblKishuGenzai"
        Me.lblKishuGenzai.Size = New System.Drawing.Size(160, 16)
        Me.lblKishuGenzai.TabIndex = 1864
        Me.lblKishuGenzai.Text = "期首現在の金額　　　"
        '
        'lblTokiGensho
        '
        Appearance83.TextVAlignAsString = "Middle"
        Me.lblTokiGensho.Appearance = Appearance83
        Me.lblTokiGensho.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiGensho.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiGensho.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTokiGensho.JustifyFull = True
        Me.lblTokiGensho.Location = New System.Drawing.Point(356, 587)
        Me.lblTokiGensho.Name = "lblTokiGensho"
        Me.lblTokiGensho.Size = New System.Drawing.Size(152, 16)
        Me.lblTokiGensho.TabIndex = 1863
        Me.lblTokiGensho.Text = "当期中の減少額　　　"
        '
        'lblTokiZoka
        '
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblTokiZoka.Appearance = Appearance84
        Me.lblTokiZoka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiZoka.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiZoka.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTokiZoka.JustifyFull = True
        Me.lblTokiZoka.Location = New System.Drawing.Point(512, 587)
        Me.lblTokiZoka.Name = "lblTokiZoka"
        Me.lblTokiZoka.Size = New System.Drawing.Size(156, 16)
        Me.lblTokiZoka.TabIndex = 1862
        Me.lblTokiZoka.Text = "当期中の増加額　　　"
        '
        'lblSubTitle2
        '
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblSubTitle2.Appearance = Appearance85
        Me.lblSubTitle2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblSubTitle2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSubTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle2.Location = New System.Drawing.Point(0, 546)
        Me.lblSubTitle2.Name = "lblSubTitle2"
        Me.lblSubTitle2.Size = New System.Drawing.Size(172, 38)
        Me.lblSubTitle2.TabIndex = 1858
        Me.lblSubTitle2.Text = "２．資本金等の額の明細"
        Me.lblSubTitle2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtUchiUnder5000Oku
        '
        Me.txtUchiUnder5000Oku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder5000Oku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUchiUnder5000Oku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUchiUnder5000Oku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUchiUnder5000Oku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder5000Oku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUchiUnder5000Oku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder5000Oku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder5000Oku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUchiUnder5000Oku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder5000Oku.Location = New System.Drawing.Point(684, 272)
        Me.txtUchiUnder5000Oku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUchiUnder5000Oku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUchiUnder5000Oku.Name = "txtUchiUnder5000Oku"
        Me.txtUchiUnder5000Oku.ReadOnly = True
        Me.txtUchiUnder5000Oku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtUchiUnder5000Oku.Size = New System.Drawing.Size(136, 21)
        Me.txtUchiUnder5000Oku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder5000Oku.TabIndex = 17
        Me.txtUchiUnder5000Oku.TabStop = False
        Me.txtUchiUnder5000Oku.Value = Nothing
        '
        'lblTsuki
        '
        Appearance86.TextVAlignAsString = "Middle"
        Me.lblTsuki.Appearance = Appearance86
        Me.lblTsuki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTsuki.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(804, 96)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(20, 32)
        Me.lblTsuki.TabIndex = 1855
        Me.lblTsuki.Text = "月"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine16.Location = New System.Drawing.Point(448, 146)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(28, 1)
        Me.JalnorexLine16.TabIndex = 1850
        Me.JalnorexLine16.TabStop = False
        '
        'lblShihontouKeisan2
        '
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.lblShihontouKeisan2.Appearance = Appearance87
        Me.lblShihontouKeisan2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKeisan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKeisan2.Location = New System.Drawing.Point(455, 134)
        Me.lblShihontouKeisan2.Name = "lblShihontouKeisan2"
        Me.lblShihontouKeisan2.Size = New System.Drawing.Size(17, 14)
        Me.lblShihontouKeisan2.TabIndex = 1849
        Me.lblShihontouKeisan2.Text = "⑬"
        '
        'lblShihontouKeisan3
        '
        Appearance88.TextHAlignAsString = "Center"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblShihontouKeisan3.Appearance = Appearance88
        Me.lblShihontouKeisan3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKeisan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKeisan3.Location = New System.Drawing.Point(455, 149)
        Me.lblShihontouKeisan3.Name = "lblShihontouKeisan3"
        Me.lblShihontouKeisan3.Size = New System.Drawing.Size(16, 13)
        Me.lblShihontouKeisan3.TabIndex = 1848
        Me.lblShihontouKeisan3.Text = "12"
        '
        'lblShihontouKeisan
        '
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblShihontouKeisan.Appearance = Appearance89
        Me.lblShihontouKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihontouKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihontouKeisan.Location = New System.Drawing.Point(416, 130)
        Me.lblShihontouKeisan.Name = "lblShihontouKeisan"
        Me.lblShihontouKeisan.Size = New System.Drawing.Size(240, 32)
        Me.lblShihontouKeisan.TabIndex = 1847
        Me.lblShihontouKeisan.Text = "⑫×"
        '
        'txtKazeiHyojunShihonKingaku
        '
        Me.txtKazeiHyojunShihonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunShihonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunShihonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKazeiHyojunShihonKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHyojunShihonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunShihonKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHyojunShihonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunShihonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunShihonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunShihonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunShihonKingaku.Location = New System.Drawing.Point(684, 513)
        Me.txtKazeiHyojunShihonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunShihonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunShihonKingaku.Name = "txtKazeiHyojunShihonKingaku"
        Me.txtKazeiHyojunShihonKingaku.ReadOnly = True
        Me.txtKazeiHyojunShihonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtKazeiHyojunShihonKingaku.Size = New System.Drawing.Size(136, 21)
        Me.txtKazeiHyojunShihonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunShihonKingaku.TabIndex = 19
        Me.txtKazeiHyojunShihonKingaku.TabStop = False
        Me.txtKazeiHyojunShihonKingaku.Value = Nothing
        '
        'txtUchiUnder1Cho
        '
        Me.txtUchiUnder1Cho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder1Cho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUchiUnder1Cho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUchiUnder1Cho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUchiUnder1Cho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder1Cho.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUchiUnder1Cho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder1Cho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder1Cho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUchiUnder1Cho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder1Cho.Location = New System.Drawing.Point(684, 304)
        Me.txtUchiUnder1Cho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUchiUnder1Cho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUchiUnder1Cho.Name = "txtUchiUnder1Cho"
        Me.txtUchiUnder1Cho.ReadOnly = True
        Me.txtUchiUnder1Cho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtUchiUnder1Cho.Size = New System.Drawing.Size(136, 21)
        Me.txtUchiUnder1Cho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder1Cho.TabIndex = 18
        Me.txtUchiUnder1Cho.TabStop = False
        Me.txtUchiUnder1Cho.Value = Nothing
        '
        'lblUchiUnder1ChoNo
        '
        Me.lblUchiUnder1ChoNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder1ChoNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder1ChoNo.JustifyFull = True
        Me.lblUchiUnder1ChoNo.Location = New System.Drawing.Point(660, 308)
        Me.lblUchiUnder1ChoNo.Name = "lblUchiUnder1ChoNo"
        Me.lblUchiUnder1ChoNo.Size = New System.Drawing.Size(20, 16)
        Me.lblUchiUnder1ChoNo.TabIndex = 1829
        Me.lblUchiUnder1ChoNo.Text = "⑲"
        '
        'lblKazeiHyojunShihonKingaku1
        '
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunShihonKingaku1.Appearance = Appearance90
        Me.lblKazeiHyojunShihonKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojunShihonKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojunShihonKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKazeiHyojunShihonKingaku1.Location = New System.Drawing.Point(416, 507)
        Me.lblKazeiHyojunShihonKingaku1.Name = "lblKazeiHyojunShihonKingaku1"
        Me.lblKazeiHyojunShihonKingaku1.Size = New System.Drawing.Size(240, 32)
        Me.lblKazeiHyojunShihonKingaku1.TabIndex = 1820
        Me.lblKazeiHyojunShihonKingaku1.Text = "課税標準となる資本金等の額"
        '
        'lblUchiUnder1Cho8
        '
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblUchiUnder1Cho8.Appearance = Appearance91
        Me.lblUchiUnder1Cho8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblUchiUnder1Cho8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder1Cho8.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder1Cho8.Location = New System.Drawing.Point(416, 300)
        Me.lblUchiUnder1Cho8.Name = "lblUchiUnder1Cho8"
        Me.lblUchiUnder1Cho8.Size = New System.Drawing.Size(240, 32)
        Me.lblUchiUnder1Cho8.TabIndex = 1819
        '
        'lblUchiUnder5000OkuNo
        '
        Me.lblUchiUnder5000OkuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder5000OkuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder5000OkuNo.JustifyFull = True
        Me.lblUchiUnder5000OkuNo.Location = New System.Drawing.Point(660, 274)
        Me.lblUchiUnder5000OkuNo.Name = "lblUchiUnder5000OkuNo"
        Me.lblUchiUnder5000OkuNo.Size = New System.Drawing.Size(20, 16)
        Me.lblUchiUnder5000OkuNo.TabIndex = 1818
        Me.lblUchiUnder5000OkuNo.Text = "⑱"
        '
        'lblUchiUnder100000000No
        '
        Me.lblUchiUnder100000000No.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder100000000No.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiUnder100000000No.JustifyFull = True
        Me.lblUchiUnder100000000No.Location = New System.Drawing.Point(660, 240)
        Me.lblUchiUnder100000000No.Name = "lblUchiUnder100000000No"
        Me.lblUchiUnder100000000No.Size = New System.Drawing.Size(20, 16)
        Me.lblUchiUnder100000000No.TabIndex = 1813
        Me.lblUchiUnder100000000No.Text = "⑰"
        '
        'txtUchiUnder1000Oku
        '
        Me.txtUchiUnder1000Oku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder1000Oku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUchiUnder1000Oku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUchiUnder1000Oku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUchiUnder1000Oku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUchiUnder1000Oku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUchiUnder1000Oku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder1000Oku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder1000Oku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUchiUnder1000Oku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtUchiUnder1000Oku.Location = New System.Drawing.Point(684, 238)
        Me.txtUchiUnder1000Oku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUchiUnder1000Oku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUchiUnder1000Oku.Name = "txtUchiUnder1000Oku"
        Me.txtUchiUnder1000Oku.ReadOnly = True
        Me.txtUchiUnder1000Oku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtUchiUnder1000Oku.Size = New System.Drawing.Size(136, 21)
        Me.txtUchiUnder1000Oku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUchiUnder1000Oku.TabIndex = 16
        Me.txtUchiUnder1000Oku.TabStop = False
        Me.txtUchiUnder1000Oku.Value = Nothing
        '
        'lblSashihikiNo
        '
        Me.lblSashihikiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNo.JustifyFull = True
        Me.lblSashihikiNo.Location = New System.Drawing.Point(660, 206)
        Me.lblSashihikiNo.Name = "lblSashihikiNo"
        Me.lblSashihikiNo.Size = New System.Drawing.Size(20, 16)
        Me.lblSashihikiNo.TabIndex = 1810
        Me.lblSashihikiNo.Text = "⑯"
        '
        'txtSashihiki
        '
        Me.txtSashihiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihiki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihiki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihiki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihiki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihiki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihiki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihiki.Location = New System.Drawing.Point(684, 204)
        Me.txtSashihiki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihiki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihiki.Name = "txtSashihiki"
        Me.txtSashihiki.ReadOnly = True
        Me.txtSashihiki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtSashihiki.Size = New System.Drawing.Size(136, 21)
        Me.txtSashihiki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihiki.TabIndex = 15
        Me.txtSashihiki.TabStop = False
        Me.txtSashihiki.Value = Nothing
        '
        'lblUchiUnder100000000
        '
        Appearance92.TextVAlignAsString = "Middle"
        Me.lblUchiUnder100000000.Appearance = Appearance92
        Me.lblUchiUnder100000000.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiUnder100000000.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiUnder100000000.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiUnder100000000.Location = New System.Drawing.Point(416, 232)
        Me.lblUchiUnder100000000.Name = "lblUchiUnder100000000"
        Me.lblUchiUnder100000000.Size = New System.Drawing.Size(240, 32)
        Me.lblUchiUnder100000000.TabIndex = 1807
        Me.lblUchiUnder100000000.Text = "⑯のうち1,000億円以下の金額"
        '
        'lblSashihiki2
        '
        Appearance93.TextVAlignAsString = "Middle"
        Me.lblSashihiki2.Appearance = Appearance93
        Me.lblSashihiki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihiki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihiki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSashihiki2.Location = New System.Drawing.Point(604, 212)
        Me.lblSashihiki2.Name = "lblSashihiki2"
        Me.lblSashihiki2.Size = New System.Drawing.Size(52, 18)
        Me.lblSashihiki2.TabIndex = 1805
        Me.lblSashihiki2.Text = "⑭－⑮"
        '
        'lblSashihiki1
        '
        Appearance94.TextVAlignAsString = "Middle"
        Me.lblSashihiki1.Appearance = Appearance94
        Me.lblSashihiki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihiki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihiki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSashihiki1.Location = New System.Drawing.Point(416, 198)
        Me.lblSashihiki1.Name = "lblSashihiki1"
        Me.lblSashihiki1.Size = New System.Drawing.Size(240, 15)
        Me.lblSashihiki1.TabIndex = 1804
        Me.lblSashihiki1.Text = "差引"
        '
        'lblKojoGakuKeiNo
        '
        Me.lblKojoGakuKeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoGakuKeiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGakuKeiNo.JustifyFull = True
        Me.lblKojoGakuKeiNo.Location = New System.Drawing.Point(660, 172)
        Me.lblKojoGakuKeiNo.Name = "lblKojoGakuKeiNo"
        Me.lblKojoGakuKeiNo.Size = New System.Drawing.Size(20, 16)
        Me.lblKojoGakuKeiNo.TabIndex = 1800
        Me.lblKojoGakuKeiNo.Text = "⑮"
        '
        'lblShihontouKeisanNo
        '
        Me.lblShihontouKeisanNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKeisanNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKeisanNo.JustifyFull = True
        Me.lblShihontouKeisanNo.Location = New System.Drawing.Point(660, 138)
        Me.lblShihontouKeisanNo.Name = "lblShihontouKeisanNo"
        Me.lblShihontouKeisanNo.Size = New System.Drawing.Size(20, 16)
        Me.lblShihontouKeisanNo.TabIndex = 1799
        Me.lblShihontouKeisanNo.Text = "⑭"
        '
        'lblKojoGakuKei1
        '
        Appearance95.TextVAlignAsString = "Middle"
        Me.lblKojoGakuKei1.Appearance = Appearance95
        Me.lblKojoGakuKei1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoGakuKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoGakuKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKojoGakuKei1.Location = New System.Drawing.Point(416, 164)
        Me.lblKojoGakuKei1.Name = "lblKojoGakuKei1"
        Me.lblKojoGakuKei1.Size = New System.Drawing.Size(240, 30)
        Me.lblKojoGakuKei1.TabIndex = 1797
        Me.lblKojoGakuKei1.Text = "控除額計"
        '
        'lblTougaiJigyoNendoTsukisuuNo
        '
        Me.lblTougaiJigyoNendoTsukisuuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTougaiJigyoNendoTsukisuuNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTougaiJigyoNendoTsukisuuNo.JustifyFull = True
        Me.lblTougaiJigyoNendoTsukisuuNo.Location = New System.Drawing.Point(660, 104)
        Me.lblTougaiJigyoNendoTsukisuuNo.Name = "lblTougaiJigyoNendoTsukisuuNo"
        Me.lblTougaiJigyoNendoTsukisuuNo.Size = New System.Drawing.Size(20, 16)
        Me.lblTougaiJigyoNendoTsukisuuNo.TabIndex = 1794
        Me.lblTougaiJigyoNendoTsukisuuNo.Text = "⑬"
        '
        'lblTougaiJigyoNendoTsukisuu
        '
        Appearance96.TextVAlignAsString = "Middle"
        Me.lblTougaiJigyoNendoTsukisuu.Appearance = Appearance96
        Me.lblTougaiJigyoNendoTsukisuu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTougaiJigyoNendoTsukisuu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTougaiJigyoNendoTsukisuu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTougaiJigyoNendoTsukisuu.Location = New System.Drawing.Point(416, 96)
        Me.lblTougaiJigyoNendoTsukisuu.Name = "lblTougaiJigyoNendoTsukisuu"
        Me.lblTougaiJigyoNendoTsukisuu.Size = New System.Drawing.Size(240, 32)
        Me.lblTougaiJigyoNendoTsukisuu.TabIndex = 1792
        Me.lblTougaiJigyoNendoTsukisuu.Text = "当該事業年度の月数"
        '
        'txtShihontouKeisan
        '
        Me.txtShihontouKeisan.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihontouKeisan.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihontouKeisan.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShihontouKeisan.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihontouKeisan.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihontouKeisan.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihontouKeisan.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihontouKeisan.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihontouKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihontouKeisan.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihontouKeisan.Location = New System.Drawing.Point(684, 136)
        Me.txtShihontouKeisan.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihontouKeisan.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihontouKeisan.Name = "txtShihontouKeisan"
        Me.txtShihontouKeisan.ReadOnly = True
        Me.txtShihontouKeisan.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.ZeroPadded, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShihontouKeisan.Size = New System.Drawing.Size(136, 21)
        Me.txtShihontouKeisan.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShihontouKeisan.TabIndex = 13
        Me.txtShihontouKeisan.TabStop = False
        Me.txtShihontouKeisan.Value = Nothing
        '
        'txtKojoGakuKei
        '
        Me.txtKojoGakuKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGakuKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGakuKei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKojoGakuKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGakuKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGakuKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGakuKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoGakuKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGakuKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGakuKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKojoGakuKei.Location = New System.Drawing.Point(684, 170)
        Me.txtKojoGakuKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGakuKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGakuKei.Name = "txtKojoGakuKei"
    End Sub

End Class
