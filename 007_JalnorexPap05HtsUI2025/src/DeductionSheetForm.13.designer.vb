Imports Jalnorex.Pap05.Framework.Data.FwkConst
Imports Jalnorex.Pap05.Framework.Data
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.MultiRow.Editors
Imports GrapeCity.Win.ElTabelle



Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance200 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance201 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance203 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance204 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Sheet2_CustomToolTipData As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB04))
        Dim SheetKasan_CustomToolTipData As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()

        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.Location = New System.Drawing.Point(484, 221)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(138, 29)
        Me.JalnorexLine36.TabIndex = 1478
        Me.JalnorexLine36.TabStop = False
        '
        'lblYakuinKyuyoFusannyugaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblYakuinKyuyoFusannyugaku1.Appearance = Appearance5
        Me.lblYakuinKyuyoFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakuinKyuyoFusannyugaku1.JustifyFull = True
        Me.lblYakuinKyuyoFusannyugaku1.Location = New System.Drawing.Point(36, 222)
        Me.lblYakuinKyuyoFusannyugaku1.Name = "lblYakuinKyuyoFusannyugaku1"
        Me.lblYakuinKyuyoFusannyugaku1.Size = New System.Drawing.Size(288, 28)
        Me.lblYakuinKyuyoFusannyugaku1.TabIndex = 87
        Me.lblYakuinKyuyoFusannyugaku1.Text = "役員給与の損金不算入額"
        '
        'lblYakuinKyuyoFusannyugaku2
        '
        Appearance200.TextHAlignAsString = "Center"
        Appearance200.TextVAlignAsString = "Middle"
        Me.lblYakuinKyuyoFusannyugaku2.Appearance = Appearance200
        Me.lblYakuinKyuyoFusannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYakuinKyuyoFusannyugaku2.Location = New System.Drawing.Point(329, 224)
        Me.lblYakuinKyuyoFusannyugaku2.Name = "lblYakuinKyuyoFusannyugaku2"
        Me.lblYakuinKyuyoFusannyugaku2.Size = New System.Drawing.Size(20, 24)
        Me.lblYakuinKyuyoFusannyugaku2.TabIndex = 87
        Me.lblYakuinKyuyoFusannyugaku2.Text = "7"
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopSolidBottomNothing
        Me.JalnorexLine35.Location = New System.Drawing.Point(33, 837)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine35.TabIndex = 1478
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopSolidBottomNothing
        Me.JalnorexLine34.Location = New System.Drawing.Point(33, 279)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine34.TabIndex = 87
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopSolidBottomNothing
        Me.JalnorexLine21.Location = New System.Drawing.Point(32, 250)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine21.TabIndex = 116
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.BottomDashed
        Me.JalnorexLine33.Location = New System.Drawing.Point(484, 251)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine33.TabIndex = 1477
        Me.JalnorexLine33.TabStop = False
        '
        'txtTokiRiekiKessonHaito
        '
        Me.txtTokiRiekiKessonHaito.BackColor = System.Drawing.Color.White
        Me.txtTokiRiekiKessonHaito.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonHaito.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtTokiRiekiKessonHaito.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonHaito.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiRiekiKessonHaito.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonHaito.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonHaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonHaito.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonHaito.Location = New System.Drawing.Point(697, 8)
        Me.txtTokiRiekiKessonHaito.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonHaito.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonHaito.Name = "txtTokiRiekiKessonHaito"
        Me.txtTokiRiekiKessonHaito.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiRiekiKessonHaito.Size = New System.Drawing.Size(116, 20)
        Me.txtTokiRiekiKessonHaito.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonHaito.TabIndex = 2
        Me.txtTokiRiekiKessonHaito.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiRiekiKessonHaito.Value = Nothing
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftSolidRightNothing
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(828, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 2292)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'lblEn3
        '
        Appearance201.TextHAlignAsString = "Center"
        Appearance201.TextVAlignAsString = "Middle"
        Me.lblEn3.Appearance = Appearance201
        Me.lblEn3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.Location = New System.Drawing.Point(811, 1)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(20, 16)
        Me.lblEn3.TabIndex = 94
        Me.lblEn3.Text = "円"
        '
        'txtGensanFusannyugaku3
        '
        Me.txtGensanFusannyugaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanFusannyugaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanFusannyugaku3.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtGensanFusannyugaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanFusannyugaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGensanFusannyugaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGensanFusannyugaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanFusannyugaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanFusannyugaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGensanFusannyugaku3.Location = New System.Drawing.Point(697, 672)
        Me.txtGensanFusannyugaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGensanFusannyugaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGensanFusannyugaku3.Name = "txtGensanFusannyugaku3"
        Me.txtGensanFusannyugaku3.ReadOnly = True
        Me.txtGensanFusannyugaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtGensanFusannyugaku3.Size = New System.Drawing.Size(116, 20)
        Me.txtGensanFusannyugaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanFusannyugaku3.TabIndex = 0
        Me.txtGensanFusannyugaku3.TabStop = False
        Me.txtGensanFusannyugaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGensanFusannyugaku3.Value = Nothing
        '
        'txtKifuFusannyuGaku3
        '
        Me.txtKifuFusannyuGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyuGaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKifuFusannyuGaku3.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtKifuFusannyuGaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKifuFusannyuGaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyuGaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKifuFusannyuGaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyuGaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKifuFusannyuGaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyuGaku3.Location = New System.Drawing.Point(697, 1319)
        Me.txtKifuFusannyuGaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKifuFusannyuGaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKifuFusannyuGaku3.Name = "txtKifuFusannyuGaku3"
        Me.txtKifuFusannyuGaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKifuFusannyuGaku3.Size = New System.Drawing.Size(116, 20)
        Me.txtKifuFusannyuGaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyuGaku3.TabIndex = 0
        Me.txtKifuFusannyuGaku3.TabStop = False
        Me.txtKifuFusannyuGaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKifuFusannyuGaku3.Value = Nothing
        '
        'lblItenShisanJoto2
        '
        Appearance202.TextVAlignAsString = "Middle"
        Me.lblItenShisanJoto2.Appearance = Appearance202
        Me.lblItenShisanJoto2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblItenShisanJoto2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblItenShisanJoto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblItenShisanJoto2.JustifyFull = True
        Me.lblItenShisanJoto2.Location = New System.Drawing.Point(8, 1700)
        Me.lblItenShisanJoto2.Name = "lblItenShisanJoto2"
        Me.lblItenShisanJoto2.Size = New System.Drawing.Size(316, 14)
        Me.lblItenShisanJoto2.TabIndex = 255
        Me.lblItenShisanJoto2.Text = "よる移転資産等の譲渡利益額又は譲渡損失額"
        '
        'lblShiharaiHaito2
        '
        Appearance203.TextVAlignAsString = "Middle"
        Me.lblShiharaiHaito2.Appearance = Appearance203
        Me.lblShiharaiHaito2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShiharaiHaito2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShiharaiHaito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiHaito2.JustifyFull = True
        Me.lblShiharaiHaito2.Location = New System.Drawing.Point(8, 1642)
        Me.lblShiharaiHaito2.Name = "lblShiharaiHaito2"
        Me.lblShiharaiHaito2.Size = New System.Drawing.Size(316, 12)
        Me.lblShiharaiHaito2.TabIndex = 245
        Me.lblShiharaiHaito2.Text = "係る受託法人の利益の分配等の損金算入額"
        '
        'lblKumiaiSonshitsuGaku2
        '
        Appearance204.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku2.Appearance = Appearance204
        Me.lblKumiaiSonshitsuGaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku2.JustifyFull = True
        Me.lblKumiaiSonshitsuGaku2.Location = New System.Drawing.Point(9, 1506)
        Me.lblKumiaiSonshitsuGaku2.Name = "lblKumiaiSonshitsuGaku2"
        Me.lblKumiaiSonshitsuGaku2.Size = New System.Drawing.Size(316, 14)
        Me.lblKumiaiSonshitsuGaku2.TabIndex = 203
        Me.lblKumiaiSonshitsuGaku2.Text = "組合等損失超過合計額の損金算入額"
        '
        'lblMinus10
        '
        Me.lblMinus10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus10.Location = New System.Drawing.Point(696, 1935)
        Me.lblMinus10.Name = "lblMinus10"
        Me.lblMinus10.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus10.TabIndex = 270
        Me.lblMinus10.Text = "△"
        '
        'lblMinus9
        '
        Me.lblMinus9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus9.Location = New System.Drawing.Point(351, 1935)
        Me.lblMinus9.Name = "lblMinus9"
        Me.lblMinus9.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus9.TabIndex = 267
        Me.lblMinus9.Text = "△"
        '
        'lblMinus8
        '
        Me.lblMinus8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus8.Location = New System.Drawing.Point(489, 1635)
        Me.lblMinus8.Name = "lblMinus8"
        Me.lblMinus8.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus8.TabIndex = 252
        Me.lblMinus8.Text = "△"
        '
        'lblMinus7
        '
        Me.lblMinus7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus7.Location = New System.Drawing.Point(351, 1635)
        Me.lblMinus7.Name = "lblMinus7"
        Me.lblMinus7.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus7.TabIndex = 247
        Me.lblMinus7.Text = "△"
        '
        'lblMinus4
        '
        Me.lblMinus4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus4.Location = New System.Drawing.Point(696, 2018)
        Me.lblMinus4.Name = "lblMinus4"
        Me.lblMinus4.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus4.TabIndex = 233
        Me.lblMinus4.Text = "△"
        '
        'lblMinus3
        '
        Me.lblMinus3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus3.Location = New System.Drawing.Point(351, 2018)
        Me.lblMinus3.Name = "lblMinus3"
        Me.lblMinus3.Size = New System.Drawing.Size(14, 12)
        Me.lblMinus3.TabIndex = 234
        Me.lblMinus3.Text = "△"
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Global.Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopSolidBottomNothing
        Me.JalnorexLine85.LineWidth = 2
        Me.JalnorexLine85.Location = New System.Drawing.Point(0, 2292)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(830, 2)
        Me.JalnorexLine85.TabIndex = 276
        Me.JalnorexLine85.TabStop = False
        '
        'dgdGensan
        '
        Me.dgdGensan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdGensan.Controls.Add(Me.shtGensan)
        Me.dgdGensan.KeepHighlighted = False
        Me.dgdGensan.Location = New System.Drawing.Point(33, 866)
        Me.dgdGensan.Name = "dgdGensan"
        Me.dgdGensan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdGensan.ShowTabs = False
        Me.dgdGensan.Size = New System.Drawing.Size(795, 240)
        Me.dgdGensan.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdGensan.TabIndex = 13
        '
        'shtGensan
        '
        Me.shtGensan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtGensan.CustomToolTipInfo = Sheet2_CustomToolTipData
        Me.shtGensan.Data = CType(resources.GetObject("shtGensan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtGensan.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.DisplayHelpOnMarkCellOnly
        Me.shtGensan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtGensan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtGensan.Location = New System.Drawing.Point(0, 0)
        Me.shtGensan.Name = "shtGensan"
        Me.shtGensan.Size = New System.Drawing.Size(778, 240)
        Me.shtGensan.TabIndex = 0
        Me.shtGensan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'dgdKasan
        '
        Me.dgdKasan.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKasan.Controls.Add(Me.shtKasan)
        Me.dgdKasan.KeepHighlighted = False
        Me.dgdKasan.Location = New System.Drawing.Point(33, 310)
        Me.dgdKasan.Name = "dgdKasan"
        Me.dgdKasan.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKasan.ShowTabs = False
        Me.dgdKasan.Size = New System.Drawing.Size(796, 240)
        Me.dgdKasan.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKasan.TabIndex = 6
        '
        'shtKasan
        '
        Me.shtKasan.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKasan.CustomToolTipInfo = SheetKasan_CustomToolTipData
        Me.shtKasan.Data = CType(resources.GetObject("shtKasan.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKasan.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.DisplayHelpOnMarkCellOnly
        Me.shtKasan.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKasan.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKasan.Location = New System.Drawing.Point(0, 0)
        Me.shtKasan.Name = "shtKasan"
        Me.shtKasan.Size = New System.Drawing.Size(779, 240)
        Me.shtKasan.TabIndex = 0
        Me.shtKasan.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'txtItenShisanJoto3
        '
        Me.txtItenShisanJoto3.BackColor = System.Drawing.Color.White
        Me.txtItenShisanJoto3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtItenShisanJoto3.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtItenShisanJoto3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtItenShisanJoto3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtItenShisanJoto3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtItenShisanJoto3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtItenShisanJoto3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtItenShisanJoto3.Location = New System.Drawing.Point(697, 1689)
        Me.txtItenShisanJoto3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtItenShisanJoto3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtItenShisanJoto3.Name = "txtItenShisanJoto3"
        Me.txtItenShisanJoto3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtItenShisanJoto3.Size = New System.Drawing.Size(116, 20)
        Me.txtItenShisanJoto3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtItenShisanJoto3.TabIndex = 25
        Me.txtItenShisanJoto3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtItenShisanJoto3.Value = Nothing
        '
        'txtShiharaiHaito2
        '
        Me.txtShiharaiHaito2.BackColor = System.Drawing.Color.White
        Me.txtShiharaiHaito2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiHaito2.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtShiharaiHaito2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiHaito2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiHaito2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiHaito2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiHaito2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiHaito2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiHaito2.Location = New System.Drawing.Point(505, 1630)
        Me.txtShiharaiHaito2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiHaito2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiHaito2.Name = "txtShiharaiHaito2"
        Me.txtShiharaiHaito2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiHaito2.Size = New System.Drawing.Size(113, 20)
        Me.txtShiharaiHaito2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiHaito2.TabIndex = 23
        Me.txtShiharaiHaito2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShiharaiHaito2.Value = Nothing
        '
        'txtShotokuKessonGaku2
        '
        Me.txtShotokuKessonGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKessonGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtShotokuKessonGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKessonGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKessonGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKessonGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonGaku2.Location = New System.Drawing.Point(490, 2258)
        Me.txtShotokuKessonGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKessonGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKessonGaku2.Name = "txtShotokuKessonGaku2"
        Me.txtShotokuKessonGaku2.ReadOnly = True
        Me.txtShotokuKessonGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKessonGaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtShotokuKessonGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku2.TabIndex = 0
        Me.txtShotokuKessonGaku2.TabStop = False
        Me.txtShotokuKessonGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKessonGaku2.Value = Nothing
        '
        'txtSpecialKanjokuriireSonkinSannyugakuSogaku
        '
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Location = New System.Drawing.Point(354, 2149)
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Name = "txtSpecialKanjokuriireSonkinSannyugakuSogaku"
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.ReadOnly = True
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.TabIndex = 0
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.TabStop = False
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKanjokuriireSonkinSannyugakuSogaku.Value = Nothing
        '
        'txtShotokuKessonGaku1
        '
        Me.txtShotokuKessonGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKessonGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.RevertValue
        Me.txtShotokuKessonGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKessonGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKessonGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKessonGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKessonGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShotokuKessonGaku1.Location = New System.Drawing.Point(354, 2258)
        Me.txtShotokuKessonGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKessonGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKessonGaku1.Name = "txtShotokuKessonGaku1"
        Me.txtShotokuKessonGaku1.ReadOnly = True
        Me.txtShotokuKessonGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKessonGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtShotokuKessonGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKessonGaku1.TabIndex = 0
        Me.txtShotokuKessonGaku1.TabStop = False
        Me.txtShotokuKessonGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKessonGaku1.Value = Nothing
        '
        'txtTokiKojoGaku3
        '
        Me.txtTokiKojoGaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))

    End Sub

End Class
