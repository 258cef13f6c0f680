Partial Public Class frmHtsYoteiDofukenSono2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance64 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance65 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance67 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance68 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZeirishiName
        '
        Me.lblZeirishiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeirishiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.JustifyFull = True
        Me.lblZeirishiName.Location = New System.Drawing.Point(9, 966)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(155, 21)
        Me.lblZeirishiName.TabIndex = 0
        Me.lblZeirishiName.Text = "関与税理士署名"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(0, 1338)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine90.TabIndex = 0
        Me.JalnorexLine90.TabStop = False
        '
        'lblJigyoNendo1
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo1.Appearance = Appearance52
        Me.lblJigyoNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo1.JustifyFull = True
        Me.lblJigyoNendo1.Location = New System.Drawing.Point(513, 810)
        Me.lblJigyoNendo1.Name = "lblJigyoNendo1"
        Me.lblJigyoNendo1.Size = New System.Drawing.Size(166, 18)
        Me.lblJigyoNendo1.TabIndex = 0
        Me.lblJigyoNendo1.Text = "前事業年度の期間"
        '
        'lblTominzeiNoufuGaku3
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblTominzeiNoufuGaku3.Appearance = Appearance53
        Me.lblTominzeiNoufuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiNoufuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiNoufuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuGaku3.Location = New System.Drawing.Point(644, 722)
        Me.lblTominzeiNoufuGaku3.Name = "lblTominzeiNoufuGaku3"
        Me.lblTominzeiNoufuGaku3.Size = New System.Drawing.Size(12, 22)
        Me.lblTominzeiNoufuGaku3.TabIndex = 0
        Me.lblTominzeiNoufuGaku3.Text = "＋"
        '
        'lblTominzeiNoufuGaku4
        '
        Me.lblTominzeiNoufuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuGaku4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuGaku4.IsEllipse = True
        Me.lblTominzeiNoufuGaku4.Location = New System.Drawing.Point(656, 722)
        Me.lblTominzeiNoufuGaku4.Name = "lblTominzeiNoufuGaku4"
        Me.lblTominzeiNoufuGaku4.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuGaku4.TabIndex = 0
        Me.lblTominzeiNoufuGaku4.TabStop = False
        Me.lblTominzeiNoufuGaku4.Text = "6"
        Me.lblTominzeiNoufuGaku4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTominzeiNoufuGaku2
        '
        Me.lblTominzeiNoufuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuGaku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuGaku2.IsEllipse = True
        Me.lblTominzeiNoufuGaku2.Location = New System.Drawing.Point(624, 722)
        Me.lblTominzeiNoufuGaku2.Name = "lblTominzeiNoufuGaku2"
        Me.lblTominzeiNoufuGaku2.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuGaku2.TabIndex = 0
        Me.lblTominzeiNoufuGaku2.TabStop = False
        Me.lblTominzeiNoufuGaku2.Text = "4"
        Me.lblTominzeiNoufuGaku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTominzeiNoufuGaku1
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblTominzeiNoufuGaku1.Appearance = Appearance54
        Me.lblTominzeiNoufuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiNoufuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiNoufuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuGaku1.Location = New System.Drawing.Point(514, 696)
        Me.lblTominzeiNoufuGaku1.Name = "lblTominzeiNoufuGaku1"
        Me.lblTominzeiNoufuGaku1.Size = New System.Drawing.Size(160, 28)
        Me.lblTominzeiNoufuGaku1.TabIndex = 0
        Me.lblTominzeiNoufuGaku1.Text = "この申告により納付すべき道府県民税額"
        '
        'guiEltaxTeishutsusaki
        '
        Me.guiEltaxTeishutsusaki.GridNameWidth = 189
        Me.guiEltaxTeishutsusaki.GuidePosition = Framework.UI.JalnorexGuide.GuidePos.TopRight
        Me.guiEltaxTeishutsusaki.GuideSize = New System.Drawing.Size(300, 336)
        Me.guiEltaxTeishutsusaki.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiEltaxTeishutsusaki.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiEltaxTeishutsusaki.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'JalnorexLine202
        '
        Me.JalnorexLine202.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine202.Location = New System.Drawing.Point(508, 746)
        Me.JalnorexLine202.Name = "JalnorexLine202"
        Me.JalnorexLine202.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine202.TabIndex = 0
        Me.JalnorexLine202.TabStop = False
        '
        'JalnorexLine201
        '
        Me.JalnorexLine201.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine201.Location = New System.Drawing.Point(508, 748)
        Me.JalnorexLine201.Name = "JalnorexLine201"
        Me.JalnorexLine201.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine201.TabIndex = 0
        Me.JalnorexLine201.TabStop = False
        '
        'lblTominzeiNoufuHojinzei3
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblTominzeiNoufuHojinzei3.Appearance = Appearance55
        Me.lblTominzeiNoufuHojinzei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiNoufuHojinzei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiNoufuHojinzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuHojinzei3.Location = New System.Drawing.Point(644, 558)
        Me.lblTominzeiNoufuHojinzei3.Name = "lblTominzeiNoufuHojinzei3"
        Me.lblTominzeiNoufuHojinzei3.Size = New System.Drawing.Size(12, 22)
        Me.lblTominzeiNoufuHojinzei3.TabIndex = 0
        Me.lblTominzeiNoufuHojinzei3.Text = "－"
        '
        'lblTominzeiNoufuHojinzei4
        '
        Me.lblTominzeiNoufuHojinzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuHojinzei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuHojinzei4.IsEllipse = True
        Me.lblTominzeiNoufuHojinzei4.Location = New System.Drawing.Point(656, 558)
        Me.lblTominzeiNoufuHojinzei4.Name = "lblTominzeiNoufuHojinzei4"
        Me.lblTominzeiNoufuHojinzei4.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuHojinzei4.TabIndex = 0
        Me.lblTominzeiNoufuHojinzei4.TabStop = False
        Me.lblTominzeiNoufuHojinzei4.Text = "3"
        Me.lblTominzeiNoufuHojinzei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTominzeiNoufuHojinzei2
        '
        Me.lblTominzeiNoufuHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuHojinzei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuHojinzei2.IsEllipse = True
        Me.lblTominzeiNoufuHojinzei2.Location = New System.Drawing.Point(624, 558)
        Me.lblTominzeiNoufuHojinzei2.Name = "lblTominzeiNoufuHojinzei2"
        Me.lblTominzeiNoufuHojinzei2.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuHojinzei2.TabIndex = 0
        Me.lblTominzeiNoufuHojinzei2.TabStop = False
        Me.lblTominzeiNoufuHojinzei2.Text = "2"
        Me.lblTominzeiNoufuHojinzei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine41.Location = New System.Drawing.Point(556, 442)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(116, 1)
        Me.JalnorexLine41.TabIndex = 0
        Me.JalnorexLine41.TabStop = False
        '
        'lblTominzeiYoteiShinkoku2
        '
        Me.lblTominzeiYoteiShinkoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiYoteiShinkoku2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiYoteiShinkoku2.IsEllipse = True
        Me.lblTominzeiYoteiShinkoku2.Location = New System.Drawing.Point(520, 440)
        Me.lblTominzeiYoteiShinkoku2.Name = "lblTominzeiYoteiShinkoku2"
        Me.lblTominzeiYoteiShinkoku2.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiYoteiShinkoku2.TabIndex = 0
        Me.lblTominzeiYoteiShinkoku2.TabStop = False
        Me.lblTominzeiYoteiShinkoku2.Text = "1"
        Me.lblTominzeiYoteiShinkoku2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTominzeiYoteiShinkoku5
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblTominzeiYoteiShinkoku5.Appearance = Appearance56
        Me.lblTominzeiYoteiShinkoku5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiYoteiShinkoku5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiYoteiShinkoku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiYoteiShinkoku5.Location = New System.Drawing.Point(560, 444)
        Me.lblTominzeiYoteiShinkoku5.Name = "lblTominzeiYoteiShinkoku5"
        Me.lblTominzeiYoteiShinkoku5.Size = New System.Drawing.Size(96, 20)
        Me.lblTominzeiYoteiShinkoku5.TabIndex = 0
        Me.lblTominzeiYoteiShinkoku5.Text = "前事業年度の月数"
        '
        'lblTominzeiYoteiShinkoku4
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblTominzeiYoteiShinkoku4.Appearance = Appearance57
        Me.lblTominzeiYoteiShinkoku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiYoteiShinkoku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiYoteiShinkoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiYoteiShinkoku4.Location = New System.Drawing.Point(604, 430)
        Me.lblTominzeiYoteiShinkoku4.Name = "lblTominzeiYoteiShinkoku4"
        Me.lblTominzeiYoteiShinkoku4.Size = New System.Drawing.Size(16, 12)
        Me.lblTominzeiYoteiShinkoku4.TabIndex = 0
        Me.lblTominzeiYoteiShinkoku4.Text = "6"
        '
        'lblTominzeiYoteiShinkoku3
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblTominzeiYoteiShinkoku3.Appearance = Appearance58
        Me.lblTominzeiYoteiShinkoku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiYoteiShinkoku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiYoteiShinkoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiYoteiShinkoku3.Location = New System.Drawing.Point(540, 442)
        Me.lblTominzeiYoteiShinkoku3.Name = "lblTominzeiYoteiShinkoku3"
        Me.lblTominzeiYoteiShinkoku3.Size = New System.Drawing.Size(16, 16)
        Me.lblTominzeiYoteiShinkoku3.TabIndex = 0
        Me.lblTominzeiYoteiShinkoku3.Text = "×"
        '
        'lblTominzeiYoteiShinkoku1
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblTominzeiYoteiShinkoku1.Appearance = Appearance59
        Me.lblTominzeiYoteiShinkoku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiYoteiShinkoku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiYoteiShinkoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiYoteiShinkoku1.JustifyFull = True
        Me.lblTominzeiYoteiShinkoku1.Location = New System.Drawing.Point(516, 416)
        Me.lblTominzeiYoteiShinkoku1.Name = "lblTominzeiYoteiShinkoku1"
        Me.lblTominzeiYoteiShinkoku1.Size = New System.Drawing.Size(160, 14)
        Me.lblTominzeiYoteiShinkoku1.TabIndex = 0
        Me.lblTominzeiYoteiShinkoku1.Text = "予定申告税額"
        '
        'lblTominzeiZennenHojinwari3
        '
        Me.lblTominzeiZennenHojinwari3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiZennenHojinwari3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiZennenHojinwari3.IsEllipse = True
        Me.lblTominzeiZennenHojinwari3.Location = New System.Drawing.Point(580, 388)
        Me.lblTominzeiZennenHojinwari3.Name = "lblTominzeiZennenHojinwari3"
        Me.lblTominzeiZennenHojinwari3.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiZennenHojinwari3.TabIndex = 0
        Me.lblTominzeiZennenHojinwari3.TabStop = False
        Me.lblTominzeiZennenHojinwari3.Text = "33"
        Me.lblTominzeiZennenHojinwari3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTominzeiZennenHojinwari2
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblTominzeiZennenHojinwari2.Appearance = Appearance60
        Me.lblTominzeiZennenHojinwari2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTominzeiZennenHojinwari2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTominzeiZennenHojinwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiZennenHojinwari2.Location = New System.Drawing.Point(564, 388)
        Me.lblTominzeiZennenHojinwari2.Name = "lblTominzeiZennenHojinwari2"
        Me.lblTominzeiZennenHojinwari2.Size = New System.Drawing.Size(112, 22)
        Me.lblTominzeiZennenHojinwari2.TabIndex = 0
        Me.lblTominzeiZennenHojinwari2.Text = "(　　　の 金 額)"
        '
        'JalnorexLine196
        '
        Me.JalnorexLine196.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine196.Location = New System.Drawing.Point(508, 580)
        Me.JalnorexLine196.Name = "JalnorexLine196"
        Me.JalnorexLine196.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine196.TabIndex = 0
        Me.JalnorexLine196.TabStop = False
        '
        'lblYoteiShinkokuZeigaku4
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku4.Appearance = Appearance61
        Me.lblYoteiShinkokuZeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku4.Location = New System.Drawing.Point(123, 754)
        Me.lblYoteiShinkokuZeigaku4.Name = "lblYoteiShinkokuZeigaku4"
        Me.lblYoteiShinkokuZeigaku4.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku4.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku4.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku6
        '
        Appearance62.TextHAlignAsString = "Center"
        Appearance62.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku6.Appearance = Appearance62
        Me.lblYoteiShinkokuZeigaku6.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku6.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku6.Location = New System.Drawing.Point(150, 754)
        Me.lblYoteiShinkokuZeigaku6.Name = "lblYoteiShinkokuZeigaku6"
        Me.lblYoteiShinkokuZeigaku6.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku6.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku6.Text = "＋"
        '
        'lblYoteiShinkokuZeigaku8
        '
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku8.Appearance = Appearance63
        Me.lblYoteiShinkokuZeigaku8.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku8.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku8.Location = New System.Drawing.Point(177, 754)
        Me.lblYoteiShinkokuZeigaku8.Name = "lblYoteiShinkokuZeigaku8"
        Me.lblYoteiShinkokuZeigaku8.Size = New System.Drawing.Size(10, 22)
        Me.lblYoteiShinkokuZeigaku8.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku8.Text = "＋"
        '
        'lblNoufuJigyozeigaku4
        '
        Appearance64.TextHAlignAsString = "Center"
        Appearance64.TextVAlignAsString = "Middle"
        Me.lblNoufuJigyozeigaku4.Appearance = Appearance64
        Me.lblNoufuJigyozeigaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNoufuJigyozeigaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNoufuJigyozeigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigaku4.Location = New System.Drawing.Point(312, 820)
        Me.lblNoufuJigyozeigaku4.Name = "lblNoufuJigyozeigaku4"
        Me.lblNoufuJigyozeigaku4.Size = New System.Drawing.Size(12, 22)
        Me.lblNoufuJigyozeigaku4.TabIndex = 0
        Me.lblNoufuJigyozeigaku4.Text = "－"
        '
        'lblNoufuJigyozeigaku5
        '
        Me.lblNoufuJigyozeigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoufuJigyozeigaku5.IsEllipse = True
        Me.lblNoufuJigyozeigaku5.Location = New System.Drawing.Point(324, 821)
        Me.lblNoufuJigyozeigaku5.Name = "lblNoufuJigyozeigaku5"
        Me.lblNoufuJigyozeigaku5.Size = New System.Drawing.Size(20, 20)
        Me.lblNoufuJigyozeigaku5.TabIndex = 0
        Me.lblNoufuJigyozeigaku5.TabStop = False
        Me.lblNoufuJigyozeigaku5.Text = "20"
        Me.lblNoufuJigyozeigaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNoufuJigyozeigaku3
        '
        Me.lblNoufuJigyozeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoufuJigyozeigaku3.IsEllipse = True
        Me.lblNoufuJigyozeigaku3.Location = New System.Drawing.Point(292, 821)
        Me.lblNoufuJigyozeigaku3.Name = "lblNoufuJigyozeigaku3"
        Me.lblNoufuJigyozeigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblNoufuJigyozeigaku3.TabIndex = 0
        Me.lblNoufuJigyozeigaku3.TabStop = False
        Me.lblNoufuJigyozeigaku3.Text = "19"
        Me.lblNoufuJigyozeigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku9
        '
        Me.lblYoteiShinkokuZeigaku9.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku9.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku9.Location = New System.Drawing.Point(187, 757)
        Me.lblYoteiShinkokuZeigaku9.Name = "lblYoteiShinkokuZeigaku9"
        Me.lblYoteiShinkokuZeigaku9.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku9.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku9.TabStop = False
        Me.lblYoteiShinkokuZeigaku9.Text = "12"
        Me.lblYoteiShinkokuZeigaku9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku7
        '
        Me.lblYoteiShinkokuZeigaku7.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku7.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku7.Location = New System.Drawing.Point(160, 757)
        Me.lblYoteiShinkokuZeigaku7.Name = "lblYoteiShinkokuZeigaku7"
        Me.lblYoteiShinkokuZeigaku7.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku7.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku7.TabStop = False
        Me.lblYoteiShinkokuZeigaku7.Text = "11"
        Me.lblYoteiShinkokuZeigaku7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku5
        '
        Me.lblYoteiShinkokuZeigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku5.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku5.Location = New System.Drawing.Point(133, 757)
        Me.lblYoteiShinkokuZeigaku5.Name = "lblYoteiShinkokuZeigaku5"
        Me.lblYoteiShinkokuZeigaku5.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku5.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku5.TabStop = False
        Me.lblYoteiShinkokuZeigaku5.Text = "10"
        Me.lblYoteiShinkokuZeigaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblYoteiShinkokuZeigaku3
        '
        Me.lblYoteiShinkokuZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigaku3.IsEllipse = True
        Me.lblYoteiShinkokuZeigaku3.Location = New System.Drawing.Point(106, 757)
        Me.lblYoteiShinkokuZeigaku3.Name = "lblYoteiShinkokuZeigaku3"
        Me.lblYoteiShinkokuZeigaku3.Size = New System.Drawing.Size(16, 16)
        Me.lblYoteiShinkokuZeigaku3.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku3.TabStop = False
        Me.lblYoteiShinkokuZeigaku3.Text = "9"
        Me.lblYoteiShinkokuZeigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShunyuWarigaku3
        '
        Me.lblD1ShunyuWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShunyuWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShunyuWarigaku3.IsEllipse = True
        Me.lblD1ShunyuWarigaku3.Location = New System.Drawing.Point(144, 528)
        Me.lblD1ShunyuWarigaku3.Name = "lblD1ShunyuWarigaku3"
        Me.lblD1ShunyuWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShunyuWarigaku3.TabIndex = 0
        Me.lblD1ShunyuWarigaku3.TabStop = False
        Me.lblD1ShunyuWarigaku3.Text = "58"
        Me.lblD1ShunyuWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShihonWarigaku3
        '
        Me.lblD1ShihonWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShihonWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShihonWarigaku3.IsEllipse = True
        Me.lblD1ShihonWarigaku3.Location = New System.Drawing.Point(144, 472)
        Me.lblD1ShihonWarigaku3.Name = "lblD1ShihonWarigaku3"
        Me.lblD1ShihonWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShihonWarigaku3.TabIndex = 0
        Me.lblD1ShihonWarigaku3.TabStop = False
        Me.lblD1ShihonWarigaku3.Text = "57"
        Me.lblD1ShihonWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1FukakachiWarigaku3
        '
        Me.lblD1FukakachiWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1FukakachiWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1FukakachiWarigaku3.IsEllipse = True
        Me.lblD1FukakachiWarigaku3.Location = New System.Drawing.Point(144, 444)
        Me.lblD1FukakachiWarigaku3.Name = "lblD1FukakachiWarigaku3"
        Me.lblD1FukakachiWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD1FukakachiWarigaku3.TabIndex = 0
        Me.lblD1FukakachiWarigaku3.TabStop = False
        Me.lblD1FukakachiWarigaku3.Text = "56"
        Me.lblD1FukakachiWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShotokuWarigaku3
        '
        Me.lblD1ShotokuWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuWarigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShotokuWarigaku3.IsEllipse = True
        Me.lblD1ShotokuWarigaku3.Location = New System.Drawing.Point(144, 416)
        Me.lblD1ShotokuWarigaku3.Name = "lblD1ShotokuWarigaku3"
        Me.lblD1ShotokuWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShotokuWarigaku3.TabIndex = 0
        Me.lblD1ShotokuWarigaku3.TabStop = False
        Me.lblD1ShotokuWarigaku3.Text = "55"
        Me.lblD1ShotokuWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD1ShunyuWarigaku2
        '
        Appearance65.TextVAlignAsString = "Middle"
        Me.lblD1ShunyuWarigaku2.Appearance = Appearance65
        Me.lblD1ShunyuWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShunyuWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShunyuWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShunyuWarigaku2.Location = New System.Drawing.Point(133, 528)
        Me.lblD1ShunyuWarigaku2.Name = "lblD1ShunyuWarigaku2"
        Me.lblD1ShunyuWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD1ShunyuWarigaku2.TabIndex = 0
        Me.lblD1ShunyuWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblD1ShihonWarigaku2
        '
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblD1ShihonWarigaku2.Appearance = Appearance66
        Me.lblD1ShihonWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShihonWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShihonWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShihonWarigaku2.Location = New System.Drawing.Point(133, 472)
        Me.lblD1ShihonWarigaku2.Name = "lblD1ShihonWarigaku2"
        Me.lblD1ShihonWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD1ShihonWarigaku2.TabIndex = 0
        Me.lblD1ShihonWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblD1FukakachiWarigaku2
        '
        Appearance67.TextVAlignAsString = "Middle"
        Me.lblD1FukakachiWarigaku2.Appearance = Appearance67
        Me.lblD1FukakachiWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1FukakachiWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1FukakachiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1FukakachiWarigaku2.Location = New System.Drawing.Point(133, 444)
        Me.lblD1FukakachiWarigaku2.Name = "lblD1FukakachiWarigaku2"
        Me.lblD1FukakachiWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD1FukakachiWarigaku2.TabIndex = 0
        Me.lblD1FukakachiWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'lblShuseiJigyozeigaku1
        '
        Appearance68.TextVAlignAsString = "Middle"
        Me.lblShuseiJigyozeigaku1.Appearance = Appearance68
        Me.lblShuseiJigyozeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuseiJigyozeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuseiJigyozeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiJigyozeigaku1.JustifyFull = True
        Me.lblShuseiJigyozeigaku1.Location = New System.Drawing.Point(8, 783)
        Me.lblShuseiJigyozeigaku1.Name = "lblShuseiJigyozeigaku1"
        Me.lblShuseiJigyozeigaku1.Size = New System.Drawing.Size(338, 14)
        Me.lblShuseiJigyozeigaku1.TabIndex = 0
        Me.lblShuseiJigyozeigaku1.Text = "この申告が修正申告である場合は既に納付の確定した"
        '
        'JalnorexLine193
        '
        Me.JalnorexLine193.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine193.Location = New System.Drawing.Point(0, 814)
        Me.JalnorexLine193.Name = "JalnorexLine193"
        Me.JalnorexLine193.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine193.TabIndex = 0
        Me.JalnorexLine193.TabStop = False
        '
        'JalnorexLine192
        '
        Me.JalnorexLine192.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine192.Location = New System.Drawing.Point(33, 720)
        Me.JalnorexLine192.Name = "JalnorexLine192"
        Me.JalnorexLine192.Size = New System.Drawing.Size(471, 1)
        Me.JalnorexLine192.TabIndex = 0
        Me.JalnorexLine192.TabStop = False
        '
        'JalnorexLine191
        '
        Me.JalnorexLine191.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine191.Location = New System.Drawing.Point(0, 580)
        Me.JalnorexLine191.Name = "JalnorexLine191"
        Me.JalnorexLine191.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine191.TabIndex = 0
        Me.JalnorexLine191.TabStop = False
        '
        'lblYoteiShinkokuZeigaku1
        '
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblYoteiShinkokuZeigaku1.Appearance = Appearance69
        Me.lblYoteiShinkokuZeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYoteiShinkokuZeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYoteiShinkokuZeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYoteiShinkokuZeigaku1.JustifyFull = True
        Me.lblYoteiShinkokuZeigaku1.Location = New System.Drawing.Point(8, 754)
        Me.lblYoteiShinkokuZeigaku1.Name = "lblYoteiShinkokuZeigaku1"
        Me.lblYoteiShinkokuZeigaku1.Size = New System.Drawing.Size(84, 22)
        Me.lblYoteiShinkokuZeigaku1.TabIndex = 0
        Me.lblYoteiShinkokuZeigaku1.Text = "予定申告税額"
        '
        'JalnorexLine190
        '
        Me.JalnorexLine190.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine190.Location = New System.Drawing.Point(0, 496)
        Me.JalnorexLine190.Name = "JalnorexLine190"
        Me.JalnorexLine190.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine190.TabIndex = 0
        Me.JalnorexLine190.TabStop = False
        '
        'JalnorexLine189
        '
        Me.JalnorexLine189.LineType = Framework.UI.JalnorexLine.LineTypes.Solid
        Me.JalnorexLine189.Location = New System.Drawing.Point(0, 468)
        Me.JalnorexLine189.Name = "JalnorexLine189"
        Me.JalnorexLine189.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine189.TabIndex = 0
        Me.JalnorexLine189.TabStop = False
        '
        'lblNoufuJigyozeigakuNo
        '
        Me.lblNoufuJigyozeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNoufuJigyozeigakuNo.IsEllipse = True
        Me.lblNoufuJigyozeigakuNo.Location = New System.Drawing.Point(356, 821)
        Me.lblNoufuJigyozeigakuNo.Name = "lblNoufuJigyozeigakuNo"
        Me.lblNoufuJigyozeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblNoufuJigyozeigakuNo.TabIndex = 0
        Me.lblNoufuJigyozeigakuNo.TabStop = False
        Me.lblNoufuJigyozeigakuNo.Text = "21"
        Me.lblNoufuJigyozeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShuseiJigyozeigakuNo
        '
        Me.lblShuseiJigyozeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiJigyozeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShuseiJigyozeigakuNo.IsEllipse = True
        Me.lblShuseiJigyozeigakuNo.Location = New System.Drawing.Point(356, 788)
        Me.lblShuseiJigyozeigakuNo.Name = "lblShuseiJigyozeigakuNo"
        Me.lblShuseiJigyozeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblShuseiJigyozeigakuNo.TabIndex = 0

    End Sub

End Class
