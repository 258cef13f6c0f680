Imports Infragistics.Shared
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTabControl
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Jalnorex.Pap05.Hts.Data2025
Imports GrapeCity.Win.ElTabelle

Partial Class frmHtsC06x11
    Inherits frmHtsTreePageBase

    'NOTE:  The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTipDataCollection30 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsC06x11))
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblKessonGakuNo.Location = New System.Drawing.Point(248, 297)
        Me.lblKessonGakuNo.Name = "lblKessonGakuNo"
        Me.lblKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblKessonGakuNo.TabIndex = 1350
        Me.lblKessonGakuNo.Text = "⑦"
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblShihonTotalNo.Appearance = Appearance8
        Me.lblShihonTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotalNo.Location = New System.Drawing.Point(248, 250)
        Me.lblShihonTotalNo.Name = "lblShihonTotalNo"
        Me.lblShihonTotalNo.Size = New System.Drawing.Size(18, 34)
        Me.lblShihonTotalNo.TabIndex = 1346
        Me.lblShihonTotalNo.Text = "⑥"
        Me.lblKurikoshiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGaku1.JustifyFull = True
        Me.lblKurikoshiKessonGaku1.Location = New System.Drawing.Point(31, 204)
        Me.lblKurikoshiKessonGaku1.Name = "lblKurikoshiKessonGaku1"
        Me.lblKurikoshiKessonGaku1.Size = New System.Drawing.Size(216, 16)
        Me.lblKurikoshiKessonGaku1.TabIndex = 1354
        Me.lblKurikoshiKessonGaku1.Text = "適用年度終了の時における前期以前の"
        Me.txtSashihikiKessonGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKessonGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKessonGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSashihikiKessonGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKessonGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKessonGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKessonGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.AnchorRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKessonGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKessonGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKessonGaku.Location = New System.Drawing.Point(273, 352)
        Me.txtSashihikiKessonGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKessonGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKessonGaku.Name = "txtSashihikiKessonGaku"
        Me.txtSashihikiKessonGaku.ReadOnly = True
        Me.txtSashihikiKessonGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DecimalMarkerMark, GrapeCity.Win.Input.KeyActions.DecimalMarkerMark, GrapeCity.Win.Input.KeyActions.DecimalMarkerMark, GrapeCity.Win.Input.KeyActions.DecimalMarkerMark, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtSashihikiKessonGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiKessonGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.AnchorRight, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKessonGaku.TabIndex = 7
        Me.txtSashihikiKessonGaku.TabStop = False
        Me.txtSashihikiKessonGaku.Value = Nothing
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblSashihikiKessonGakuNo.Appearance = Appearance44
        Me.lblSashihikiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiKessonGakuNo.Location = New System.Drawing.Point(248, 346)
        Me.lblSashihikiKessonGakuNo.Name = "lblSashihikiKessonGakuNo"
        Me.lblSashihikiKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblSashihikiKessonGakuNo.TabIndex = 1351
        Me.lblSashihikiKessonGakuNo.Text = "⑧"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblKessonGaku2.Appearance = Appearance42
        Me.lblKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonGaku2.Location = New System.Drawing.Point(31, 316)
        Me.lblKessonGaku2.Name = "lblKessonGaku2"
        Me.lblKessonGaku2.Size = New System.Drawing.Size(216, 16)
        Me.lblKessonGaku2.TabIndex = 1349
        Me.lblKessonGaku2.Text = "災害損失欠損金額 (別表9④の計)"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKessonGaku1.Appearance = Appearance30
        Me.lblKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonGaku1.Location = New System.Drawing.Point(31, 298)
        Me.lblKessonGaku1.Name = "lblKessonGaku1"
        Me.lblKessonGaku1.Size = New System.Drawing.Size(212, 16)
        Me.lblKessonGaku1.TabIndex = 1348
        Me.lblKessonGaku1.Text = "当期控除を受ける欠損金額等又は"
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine49.Location = New System.Drawing.Point(30, 242)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine49.TabIndex = 1347
        Me.JalnorexLine49.TabStop = False
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKessonKingakuKeisan.Appearance = Appearance10
        Me.lblKessonKingakuKeisan.Location = New System.Drawing.Point(2, 232)
        Me.lblKessonKingakuKeisan.Name = "lblKessonKingakuKeisan"
        Me.lblKessonKingakuKeisan.Size = New System.Drawing.Size(28, 120)
        Me.lblKessonKingakuKeisan.TabIndex = 1345
        Me.lblKessonKingakuKeisan.Text = "欠損金額等の計算"
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(0, 194)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(797, 1)
        Me.JalnorexLine52.TabIndex = 1344
        Me.JalnorexLine52.TabStop = False
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKurikoshiKessonGakuNo.Appearance = Appearance56
        Me.lblKurikoshiKessonGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGakuNo.Location = New System.Drawing.Point(248, 201)
        Me.lblKurikoshiKessonGakuNo.Name = "lblKurikoshiKessonGakuNo"
        Me.lblKurikoshiKessonGakuNo.Size = New System.Drawing.Size(18, 34)
        Me.lblKurikoshiKessonGakuNo.TabIndex = 1342
        Me.lblKurikoshiKessonGakuNo.Text = "⑤"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblShihonTotal1.Appearance = Appearance16
        Me.lblShihonTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihonTotal1.Location = New System.Drawing.Point(31, 250)
        Me.lblShihonTotal1.Name = "lblShihonTotal1"
        Me.lblShihonTotal1.Size = New System.Drawing.Size(212, 16)
        Me.lblShihonTotal1.TabIndex = 1358
        Me.lblShihonTotal1.Text = "適用年度終了の時における資本金"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblMinus.Appearance = Appearance17
        Me.lblMinus.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinus.Location = New System.Drawing.Point(269, 257)
        Me.lblMinus.Name = "lblMinus"
        Me.lblMinus.Size = New System.Drawing.Size(14, 21)
        Me.lblMinus.TabIndex = 1361
        Me.lblMinus.Text = "△"
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.LineWidth = 2
        Me.JalnorexLine45.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(797, 2)
        Me.JalnorexLine45.TabIndex = 1312
        Me.JalnorexLine45.TabStop = False
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(796, 1)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 931)
        Me.JalnorexLine41.TabIndex = 1315
        Me.JalnorexLine41.TabStop = False
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 931)
        Me.JalnorexLine42.TabIndex = 1314
        Me.JalnorexLine42.TabStop = False
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 931)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(798, 2)
        Me.JalnorexLine1.TabIndex = 1334
        Me.JalnorexLine1.TabStop = False
        Me.dgdKessonkinYokukiChosei.AllowTabsResize = False
        Me.dgdKessonkinYokukiChosei.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKessonkinYokukiChosei.Controls.Add(Me.shtKessonkinYokukiChosei)
        Me.dgdKessonkinYokukiChosei.KeepHighlighted = False
        Me.dgdKessonkinYokukiChosei.Location = New System.Drawing.Point(0, 489)
        Me.dgdKessonkinYokukiChosei.Name = "dgdKessonkinYokukiChosei"
        Me.dgdKessonkinYokukiChosei.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKessonkinYokukiChosei.ShowTabs = False
        Me.dgdKessonkinYokukiChosei.Size = New System.Drawing.Size(796, 401)
        Me.dgdKessonkinYokukiChosei.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKessonkinYokukiChosei.TabIndex = 1434
        Me.shtKessonkinYokukiChosei.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKessonkinYokukiChosei.AutoScroll = True
        Me.shtKessonkinYokukiChosei.CustomToolTipInfo = SheetToolTipDataCollection30
        Me.shtKessonkinYokukiChosei.Data = CType(resources.GetObject("shtKessonkinYokukiChosei.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKessonkinYokukiChosei.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.Helper
        Me.shtKessonkinYokukiChosei.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKessonkinYokukiChosei.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKessonkinYokukiChosei.Location = New System.Drawing.Point(0, 0)
        Me.shtKessonkinYokukiChosei.Name = "shtKessonkinYokukiChosei"
        Me.shtKessonkinYokukiChosei.Size = New System.Drawing.Size(796, 401)
        Me.shtKessonkinYokukiChosei.TabIndex = 14
        Me.shtKessonkinYokukiChosei.TabStop = False
        Me.shtKessonkinYokukiChosei.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuAfter4.Appearance = Appearance32
        Me.lblShotokuKojogoGakuAfter4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfter4.Location = New System.Drawing.Point(525, 30)
        Me.lblShotokuKojogoGakuAfter4.Name = "lblShotokuKojogoGakuAfter4"
        Me.lblShotokuKojogoGakuAfter4.Size = New System.Drawing.Size(62, 16)
        Me.lblShotokuKojogoGakuAfter4.TabIndex = 2061
        Me.lblShotokuKojogoGakuAfter4.Text = "又は別表5"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShotokuKojogoGakuAfter6.Appearance = Appearance1
        Me.lblShotokuKojogoGakuAfter6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKojogoGakuAfter6.Location = New System.Drawing.Point(597, 30)
        Me.lblShotokuKojogoGakuAfter6.Name = "lblShotokuKojogoGakuAfter6"
        Me.lblShotokuKojogoGakuAfter6.Size = New System.Drawing.Size(33, 16)
        Me.lblShotokuKojogoGakuAfter6.TabIndex = 2063
        Me.lblShotokuKojogoGakuAfter6.Text = ")-⑦"
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal_Inner
        Me.JalnorexLine18.Location = New System.Drawing.Point(414, 290)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(383, 96)
        Me.JalnorexLine18.TabIndex = 2080
        Me.JalnorexLine18.TabStop = False
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Appearance = Appearance18
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(593, 474)
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Name = "lblMeisaiSashihikKessonYokukiKurikoshiNo"
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(200, 14)
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.TabIndex = 1433
        Me.lblMeisaiSashihikKessonYokukiKurikoshiNo.Text = "⑰"
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGakuNo.Appearance = Appearance19
        Me.lblMeisaiKessonJogaiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGakuNo.Location = New System.Drawing.Point(386, 474)
        Me.lblMeisaiKessonJogaiGakuNo.Name = "lblMeisaiKessonJogaiGakuNo"
        Me.lblMeisaiKessonJogaiGakuNo.Size = New System.Drawing.Size(200, 14)
        Me.lblMeisaiKessonJogaiGakuNo.TabIndex = 1432
        Me.lblMeisaiKessonJogaiGakuNo.Text = "⑯"
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Appearance = Appearance20
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Location = New System.Drawing.Point(179, 474)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Name = "lblMeisaiChoseimaeKessonYokukiKurikoshiNo"
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Size = New System.Drawing.Size(200, 14)
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.TabIndex = 1431
        Me.lblMeisaiChoseimaeKessonYokukiKurikoshiNo.Text = "⑮"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblMeisaiKessonJogaiGaku1.Appearance = Appearance33
        Me.lblMeisaiKessonJogaiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMeisaiKessonJogaiGaku1.JustifyFull = True
        Me.lblMeisaiKessonJogaiGaku1.Location = New System.Drawing.Point(384, 420)
        Me.lblMeisaiKessonJogaiGaku1.Name = "lblMeisaiKessonJogaiGaku1"
        Me.lblMeisaiKessonJogaiGaku1.Size = New System.Drawing.Size(204, 21)
        Me.lblMeisaiKessonJogaiGaku1.TabIndex = 1412
        Me.lblMeisaiKessonJogaiGaku1.Text = "欠損金額等からないものとする金額"
        Me.lblKurikoshiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurikoshiKessonGaku2.JustifyFull = True
        Me.lblKurikoshiKessonGaku2.Location = New System.Drawing.Point(31, 222)
        Me.lblKurikoshiKessonGaku2.Name = "lblKurikoshiKessonGaku2"
        Me.lblKurikoshiKessonGaku2.Size = New System.Drawing.Size(216, 16)
        Me.lblKurikoshiKessonGaku2.TabIndex = 1397
        Me.lblKurikoshiKessonGaku2.Text = "事業年度から繰り越された欠損金額等"
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.YenLabel2.Appearance = Appearance34
        Me.YenLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenLabel2.Location = New System.Drawing.Point(777, 4)
        Me.YenLabel2.Name = "lblYen2"
        Me.YenLabel2.Size = New System.Drawing.Size(15, 15)
        Me.YenLabel2.TabIndex = 2081
        Me.YenLabel2.Text = "円"
        Me.pnlMinjiSaisei.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlMinjiSaisei.Controls.Add(Me.optKaisan)
        Me.pnlMinjiSaisei.Controls.Add(Me.optMinjiSaisei)
        Me.pnlMinjiSaisei.Location = New System.Drawing.Point(8, 48)
        Me.pnlMinjiSaisei.Name = "pnlMinjiSaisei"
        Me.pnlMinjiSaisei.Size = New System.Drawing.Size(291, 40)
        Me.pnlMinjiSaisei.TabIndex = 0
        Me.optKaisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKaisan.Location = New System.Drawing.Point(8, 21)
        Me.optKaisan.Name = "optKaisan"
        Me.optKaisan.Size = New System.Drawing.Size(112, 18)
        Me.optKaisan.TabIndex = 1
        Me.optKaisan.Text = "解散の場合"
        Me.optMinjiSaisei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMinjiSaisei.Location = New System.Drawing.Point(8, 3)
        Me.optMinjiSaisei.Name = "optMinjiSaisei"
        Me.optMinjiSaisei.Size = New System.Drawing.Size(280, 18)
        Me.optMinjiSaisei.TabIndex = 0
        Me.optMinjiSaisei.Text = "民事再生等評価換えが行われる場合以外"
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance35.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance35
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 2
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.BusinessFormatKindLabel.Appearance = Appearance2
        Me.BusinessFormatKindLabel.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.BusinessFormatKindLabel.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.BusinessFormatKindLabel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.BusinessFormatKindLabel.Location = New System.Drawing.Point(305, 51)
        Me.BusinessFormatKindLabel.Name = "lblJigyoYoshikiKbn"
        Me.BusinessFormatKindLabel.Size = New System.Drawing.Size(68, 20)
        Me.BusinessFormatKindLabel.TabIndex = 1718
        Me.BusinessFormatKindLabel.Text = "事業区分"
        Me.BusinessFormatKindCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BusinessFormatKindCombo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BusinessFormatKindCombo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "所得等課税事業(第1号)", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "電気供給業(第3号)", "", "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.BusinessFormatKindCombo.Location = New System.Drawing.Point(379, 51)
        Me.BusinessFormatKindCombo.MaxDropDownItems = 15
        Me.BusinessFormatKindCombo.Name = "cboJigyoYoshikiKbn"
        Me.BusinessFormatKindCombo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.BusinessFormatKindCombo.Size = New System.Drawing.Size(154, 20)
        Me.BusinessFormatKindCombo.TabIndex = 1
        Me.BusinessFormatKindCombo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.BusinessFormatKindCombo.Value = ""
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.BusinessFormatKindLabel)
        Me.Controls.Add(Me.BusinessFormatKindCombo)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlSonkinSannyu)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlMinjiSaisei)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsC06x11"
        Me.ReportClassName = New String() {"HtsC06x11Edit"}
        Me.Size = New System.Drawing.Size(848, 595)
        Me.Controls.SetChildIndex(Me.pnlMinjiSaisei, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlSonkinSannyu, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.BusinessFormatKindCombo, 0)
        Me.Controls.SetChildIndex(Me.BusinessFormatKindLabel, 0)
        Me.pnlSonkinSannyu.ResumeLayout(False)
        CType(Me.txtTokiKojoGakuGedan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoGakuJodan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKojogoGakuAfter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJogaiGakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKurikoshiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuKojogoGakuBefore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChoseimaeKessonYokukiKurikoshi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonJogaiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShizaiTeikyoOtherGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShizaiTeikyoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSaimuMenjoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShihonTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSashihikiKessonGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdKessonkinYokukiChosei.ResumeLayout(False)
        CType(Me.shtKessonkinYokukiChosei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMinjiSaisei.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.BusinessFormatKindCombo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
