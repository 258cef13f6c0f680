Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsYoteiDofukenSono2
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    Friend WithEvents lblD3ShotokuWarigaku3 As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ShotokuWarigakuNo As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblD3ShotokuWarigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine61 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine58 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine57 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine56 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine55 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine54 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine47 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine46 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine45 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine44 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblTitleD1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine43 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine92 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNoufuJigyozeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShuseiJigyozeigaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblChihohouzinTokubetsuzeiTitle As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblNoufuJigyozeigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokubetsuzeigaku1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine38 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtJimushoName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents lblHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKeiriSekininshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKeiriSekininshaFurigana As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine132 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblHeadZenkiShisanTotal2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHeadZenkiShisanTotal1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHeadZenkiShisanTotal As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine95 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtKanyoZeirishiTel As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
    Friend WithEvents txtHeadTel As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
    Friend WithEvents txtTominzeiYoteiShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtEltaxTeishutsusakiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents picEtaxMark As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Friend WithEvents txtTokubetsuzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtD3ShotokuWarigaku As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor

    '''<summary>
    '''Windows フォーム デザイナーで必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance142 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance143 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance146 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance147 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance149 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance150 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance151 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance152 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance153 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance154 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsYoteiDofukenSono2))
        '
        'lblD3ShotokuWarigaku3
        '
        Me.lblD3ShotokuWarigaku3.Location = New System.Drawing.Point(144, 584)
        Me.lblD3ShotokuWarigaku3.Name = "lblD3ShotokuWarigaku3"
        Me.lblD3ShotokuWarigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShotokuWarigaku3.TabIndex = 0
        Me.lblD3ShotokuWarigaku3.TabStop = False
        Me.lblD3ShotokuWarigaku3.Text = "59"
        Me.lblD3ShotokuWarigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShotokuWarigakuNo
        '
        Me.lblD3ShotokuWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD3ShotokuWarigakuNo.IsEllipse = True
        Me.lblD3ShotokuWarigakuNo.Location = New System.Drawing.Point(356, 584)
        Me.lblD3ShotokuWarigakuNo.Name = "lblD3ShotokuWarigakuNo"
        Me.lblD3ShotokuWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD3ShotokuWarigakuNo.TabIndex = 0
        Me.lblD3ShotokuWarigakuNo.TabStop = False
        Me.lblD3ShotokuWarigakuNo.Text = "13"
        Me.lblD3ShotokuWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblD3ShotokuWarigaku2
        '
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblD3ShotokuWarigaku2.Appearance = Appearance141
        Me.lblD3ShotokuWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD3ShotokuWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD3ShotokuWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD3ShotokuWarigaku2.Location = New System.Drawing.Point(133, 584)
        Me.lblD3ShotokuWarigaku2.Name = "lblD3ShotokuWarigaku2"
        Me.lblD3ShotokuWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD3ShotokuWarigaku2.TabIndex = 0
        Me.lblD3ShotokuWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine61.Location = New System.Drawing.Point(352, 524)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine61.TabIndex = 0
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine58
        '
        Me.JalnorexLine58.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine58.Location = New System.Drawing.Point(380, 524)
        Me.JalnorexLine58.Name = "JalnorexLine58"
        Me.JalnorexLine58.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine58.TabIndex = 0
        Me.JalnorexLine58.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine57.Location = New System.Drawing.Point(0, 692)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine57.TabIndex = 0
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(0, 664)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine55.TabIndex = 0
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine54.Location = New System.Drawing.Point(0, 608)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine54.TabIndex = 0
        Me.JalnorexLine54.TabStop = False
        '
        'lblTitleD3
        '
        Appearance142.TextVAlignAsString = "Middle"
        Me.lblTitleD3.Appearance = Appearance142
        Me.lblTitleD3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD3.JustifyFull = True
        Me.lblTitleD3.Location = New System.Drawing.Point(53, 556)
        Me.lblTitleD3.Name = "lblTitleD3"
        Me.lblTitleD3.Size = New System.Drawing.Size(400, 21)
        Me.lblTitleD3.TabIndex = 0
        Me.lblTitleD3.Text = "法第72条の2第1項第3号に掲げる事業"
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine47.Location = New System.Drawing.Point(0, 552)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False
        '
        'lblTitleD2
        '
        Appearance143.TextVAlignAsString = "Middle"
        Me.lblTitleD2.Appearance = Appearance143
        Me.lblTitleD2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD2.JustifyFull = True
        Me.lblTitleD2.Location = New System.Drawing.Point(53, 500)
        Me.lblTitleD2.Name = "lblTitleD2"
        Me.lblTitleD2.Size = New System.Drawing.Size(400, 21)
        Me.lblTitleD2.TabIndex = 0
        Me.lblTitleD2.Text = "法第72条の2第1項第2号に掲げる事業"
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(0, 524)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine45.Location = New System.Drawing.Point(380, 412)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(1, 85)
        Me.JalnorexLine45.TabIndex = 0
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine44.Location = New System.Drawing.Point(352, 412)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(1, 85)
        Me.JalnorexLine44.TabIndex = 0
        Me.JalnorexLine44.TabStop = False
        '
        'lblTitleD1
        '
        Appearance146.TextVAlignAsString = "Middle"
        Me.lblTitleD1.Appearance = Appearance146
        Me.lblTitleD1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTitleD1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitleD1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitleD1.JustifyFull = True
        Me.lblTitleD1.Location = New System.Drawing.Point(53, 388)
        Me.lblTitleD1.Name = "lblTitleD1"
        Me.lblTitleD1.Size = New System.Drawing.Size(400, 21)
        Me.lblTitleD1.TabIndex = 0
        Me.lblTitleD1.Text = "法第72条の2第1項第1号に掲げる事業"
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 384)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine43.TabIndex = 0
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 281)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'lblNoufuJigyozeigaku2
        '
        Appearance147.TextVAlignAsString = "Middle"
        Me.lblNoufuJigyozeigaku2.Appearance = Appearance147
        Me.lblNoufuJigyozeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNoufuJigyozeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNoufuJigyozeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigaku2.JustifyFull = True
        Me.lblNoufuJigyozeigaku2.Location = New System.Drawing.Point(8, 831)
        Me.lblNoufuJigyozeigaku2.Name = "lblNoufuJigyozeigaku2"
        Me.lblNoufuJigyozeigaku2.Size = New System.Drawing.Size(120, 14)
        Me.lblNoufuJigyozeigaku2.TabIndex = 0
        Me.lblNoufuJigyozeigaku2.Text = "特別法人事業税額"
        '
        'lblShuseiJigyozeigaku2
        '
        Appearance148.TextVAlignAsString = "Middle"
        Me.lblShuseiJigyozeigaku2.Appearance = Appearance148
        Me.lblShuseiJigyozeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblShuseiJigyozeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShuseiJigyozeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuseiJigyozeigaku2.JustifyFull = True
        Me.lblShuseiJigyozeigaku2.Location = New System.Drawing.Point(8, 799)
        Me.lblShuseiJigyozeigaku2.Name = "lblShuseiJigyozeigaku2"
        Me.lblShuseiJigyozeigaku2.Size = New System.Drawing.Size(254, 14)
        Me.lblShuseiJigyozeigaku2.TabIndex = 0
        Me.lblShuseiJigyozeigaku2.Text = "当期分の事業税額及び特別法人事業税額"
        '
        'lblChihohouzinTokubetsuzeiTitle
        '
        Me.lblChihohouzinTokubetsuzeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihohouzinTokubetsuzeiTitle.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihohouzinTokubetsuzeiTitle.IsVertical = True
        Me.lblChihohouzinTokubetsuzeiTitle.Location = New System.Drawing.Point(3, 693)
        Me.lblChihohouzinTokubetsuzeiTitle.Name = "lblChihohouzinTokubetsuzeiTitle"
        Me.lblChihohouzinTokubetsuzeiTitle.Size = New System.Drawing.Size(30, 54)
        Me.lblChihohouzinTokubetsuzeiTitle.TabIndex = 0
        Me.lblChihohouzinTokubetsuzeiTitle.TabStop = False
        Me.lblChihohouzinTokubetsuzeiTitle.Text = "特別法人事業税"
        Me.lblChihohouzinTokubetsuzeiTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNoufuJigyozeigaku1
        '
        Appearance149.TextVAlignAsString = "Middle"
        Me.lblNoufuJigyozeigaku1.Appearance = Appearance149
        Me.lblNoufuJigyozeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNoufuJigyozeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNoufuJigyozeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoufuJigyozeigaku1.JustifyFull = True
        Me.lblNoufuJigyozeigaku1.Location = New System.Drawing.Point(8, 817)
        Me.lblNoufuJigyozeigaku1.Name = "lblNoufuJigyozeigaku1"
        Me.lblNoufuJigyozeigaku1.Size = New System.Drawing.Size(270, 14)
        Me.lblNoufuJigyozeigaku1.TabIndex = 0
        Me.lblNoufuJigyozeigaku1.Text = "この申告により納付すべき事業税額及び"
        '
        'lblTokubetsuzeigaku1
        '
        Appearance150.TextVAlignAsString = "Middle"
        Me.lblTokubetsuzeigaku1.Appearance = Appearance150
        Me.lblTokubetsuzeigaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokubetsuzeigaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokubetsuzeigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuzeigaku1.JustifyFull = True
        Me.lblTokubetsuzeigaku1.Location = New System.Drawing.Point(38, 724)
        Me.lblTokubetsuzeigaku1.Name = "lblTokubetsuzeigaku1"
        Me.lblTokubetsuzeigaku1.Size = New System.Drawing.Size(95, 21)
        Me.lblTokubetsuzeigaku1.TabIndex = 0
        Me.lblTokubetsuzeigaku1.Text = "特別法人事業税額"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine38.LineWidth = 2
        Me.JalnorexLine38.Location = New System.Drawing.Point(824, 328)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(2, 675)
        Me.JalnorexLine38.TabIndex = 0
        Me.JalnorexLine38.TabStop = False
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(254, 954)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJimushoName.Size = New System.Drawing.Size(326, 20)
        Me.txtJimushoName.TabIndex = 37
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblHojinNumber
        '
        Appearance151.TextHAlignAsString = "Center"
        Appearance151.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = Appearance151
        Me.lblHojinNumber.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinNumber.Location = New System.Drawing.Point(591, 48)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(141, 21)
        Me.lblHojinNumber.TabIndex = 0
        Me.lblHojinNumber.Text = "法人番号"
        '
        'txtHojinNumber
        '
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.EqualizeLength = 8
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNumber.Location = New System.Drawing.Point(604, 74)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(112, 20)
        Me.txtHojinNumber.TabIndex = 0
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblKeiriSekininshaFurigana
        '
        Appearance152.TextHAlignAsString = "Center"
        Appearance152.TextVAlignAsString = "Middle"
        Me.lblKeiriSekininshaFurigana.Appearance = Appearance152
        Me.lblKeiriSekininshaFurigana.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKeiriSekininshaFurigana.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeiriSekininshaFurigana.Location = New System.Drawing.Point(247, 234)
        Me.lblKeiriSekininshaFurigana.Name = "lblKeiriSekininshaFurigana"
        Me.lblKeiriSekininshaFurigana.Size = New System.Drawing.Size(59, 14)
        Me.lblKeiriSekininshaFurigana.TabIndex = 0
        Me.lblKeiriSekininshaFurigana.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'txtKeiriSekininshaFurigana
        '
        Me.txtKeiriSekininshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeiriSekininshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeiriSekininshaFurigana.Format = "H"
        Me.txtKeiriSekininshaFurigana.HighlightText = True
        Me.txtKeiriSekininshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKeiriSekininshaFurigana.Location = New System.Drawing.Point(310, 234)
        Me.txtKeiriSekininshaFurigana.MaxLength = 30
        Me.txtKeiriSekininshaFurigana.Name = "txtKeiriSekininshaFurigana"
        Me.txtKeiriSekininshaFurigana.ReadOnly = True
        Me.txtKeiriSekininshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeiriSekininshaFurigana.Size = New System.Drawing.Size(187, 20)
        Me.txtKeiriSekininshaFurigana.TabIndex = 14
        Me.txtKeiriSekininshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine132.Location = New System.Drawing.Point(680, 228)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine132.TabIndex = 0
        Me.JalnorexLine132.TabStop = False
        '
        'lblHeadZenkiShisanTotal2
        '
        Appearance153.TextVAlignAsString = "Middle"
        Me.lblHeadZenkiShisanTotal2.Appearance = Appearance153
        Me.lblHeadZenkiShisanTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenkiShisanTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenkiShisanTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenkiShisanTotal2.JustifyFull = True
        Me.lblHeadZenkiShisanTotal2.Location = New System.Drawing.Point(516, 261)
        Me.lblHeadZenkiShisanTotal2.Name = "lblHeadZenkiShisanTotal2"
        Me.lblHeadZenkiShisanTotal2.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenkiShisanTotal2.TabIndex = 0
        Me.lblHeadZenkiShisanTotal2.Text = "資本金等の額"
        '
        'lblHeadZenkiShisanTotal1
        '
        Appearance154.TextVAlignAsString = "Middle"
        Me.lblHeadZenkiShisanTotal1.Appearance = Appearance154
        Me.lblHeadZenkiShisanTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadZenkiShisanTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadZenkiShisanTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadZenkiShisanTotal1.JustifyFull = True
        Me.lblHeadZenkiShisanTotal1.Location = New System.Drawing.Point(516, 243)
        Me.lblHeadZenkiShisanTotal1.Name = "lblHeadZenkiShisanTotal1"
        Me.lblHeadZenkiShisanTotal1.Size = New System.Drawing.Size(152, 16)
        Me.lblHeadZenkiShisanTotal1.TabIndex = 0
        Me.lblHeadZenkiShisanTotal1.Text = "前期末現在の"
        '
        'txtHeadZenkiShisanTotal
        '
        Me.txtHeadZenkiShisanTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHeadZenkiShisanTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHeadZenkiShisanTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHeadZenkiShisanTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeadZenkiShisanTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHeadZenkiShisanTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenkiShisanTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenkiShisanTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadZenkiShisanTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHeadZenkiShisanTotal.Location = New System.Drawing.Point(684, 249)
        Me.txtHeadZenkiShisanTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHeadZenkiShisanTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHeadZenkiShisanTotal.Name = "txtHeadZenkiShisanTotal"
        Me.txtHeadZenkiShisanTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadZenkiShisanTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtHeadZenkiShisanTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadZenkiShisanTotal.TabIndex = 19
        Me.txtHeadZenkiShisanTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHeadZenkiShisanTotal.Value = Nothing
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Sep
        Me.JalnorexLine95.Location = New System.Drawing.Point(306, 231)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine95.TabIndex = 0
        Me.JalnorexLine95.TabStop = False
        '
        'txtKanyoZeirishiTel
        '
        Me.txtKanyoZeirishiTel.IsOverWrite = False
        Me.txtKanyoZeirishiTel.Location = New System.Drawing.Point(642, 978)
        Me.txtKanyoZeirishiTel.Name = "txtKanyoZeirishiTel"
        Me.txtKanyoZeirishiTel.Size = New System.Drawing.Size(145, 20)
        Me.txtKanyoZeirishiTel.TabIndex = 39
        Me.txtKanyoZeirishiTel.Tel = ""
        Me.txtKanyoZeirishiTel.Tel1 = ""
        Me.txtKanyoZeirishiTel.Tel2 = ""
        Me.txtKanyoZeirishiTel.Tel3 = ""
        Me.txtKanyoZeirishiTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanyoZeirishiTel.Value = ""
        '
        'txtHeadTel
        '
        Me.txtHeadTel.IsOverWrite = False
        Me.txtHeadTel.Location = New System.Drawing.Point(337, 151)
        Me.txtHeadTel.Name = "txtHeadTel"
        Me.txtHeadTel.Size = New System.Drawing.Size(147, 20)
        Me.txtHeadTel.TabIndex = 9
        Me.txtHeadTel.Tel = ""
        Me.txtHeadTel.Tel1 = ""
        Me.txtHeadTel.Tel2 = ""
        Me.txtHeadTel.Tel3 = ""
        Me.txtHeadTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadTel.Value = ""
        '
        'txtTominzeiYoteiShinkoku
        '
        Me.txtTominzeiYoteiShinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTominzeiYoteiShinkoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTominzeiYoteiShinkoku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTominzeiYoteiShinkoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTominzeiYoteiShinkoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiYoteiShinkoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiYoteiShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.txtTominzeiYoteiShinkoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTominzeiYoteiShinkoku.Location = New System.Drawing.Point(712, 430)
        Me.txtTominzeiYoteiShinkoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTominzeiYoteiShinkoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTominzeiYoteiShinkoku.Name = "txtTominzeiYoteiShinkoku"
        Me.txtTominzeiYoteiShinkoku.ReadOnly = True
        Me.txtTominzeiYoteiShinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTominzeiYoteiShinkoku.Size = New System.Drawing.Size(108, 20)
        Me.txtTominzeiYoteiShinkoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTominzeiYoteiShinkoku.TabIndex = 30
        Me.txtTominzeiYoteiShinkoku.Value = Nothing
        '
        'txtEltaxTeishutsusakiGuide
        '
        Me.txtEltaxTeishutsusakiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtEltaxTeishutsusakiGuide.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEltaxTeishutsusakiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEltaxTeishutsusakiGuide.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEltaxTeishutsusakiGuide.Location = New System.Drawing.Point(172, 74)
        Me.txtEltaxTeishutsusakiGuide.MaxLength = 5
        Me.txtEltaxTeishutsusakiGuide.Name = "txtEltaxTeishutsusakiGuide"
        Me.txtEltaxTeishutsusakiGuide.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEltaxTeishutsusakiGuide.Size = New System.Drawing.Size(16, 20)
        Me.txtEltaxTeishutsusakiGuide.TabIndex = 2
        '
        'picEtaxMark
        '
        Me.picEtaxMark.BorderShadowColor = System.Drawing.Color.Empty
        Me.picEtaxMark.Image = CType(resources.GetObject("picEtaxMark.Image"), Object)
        Me.picEtaxMark.Location = New System.Drawing.Point(7, 76)
        Me.picEtaxMark.Name = "picEtaxMark"
        Me.picEtaxMark.Size = New System.Drawing.Size(16, 16)
        Me.picEtaxMark.TabIndex = 0
        '
        'txtTokubetsuzeigaku
        '
        Me.txtTokubetsuzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokubetsuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokubetsuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokubetsuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokubetsuzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokubetsuzeigaku.Location = New System.Drawing.Point(388, 725)
        Me.txtTokubetsuzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokubetsuzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokubetsuzeigaku.Name = "txtTokubetsuzeigaku"
        Me.txtTokubetsuzeigaku.ReadOnly = True
        Me.txtTokubetsuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokubetsuzeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtTokubetsuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuzeigaku.TabIndex = 28
        Me.txtTokubetsuzeigaku.Value = Nothing
        '
        'txtD3ShotokuWarigaku
        '
        Me.txtD3ShotokuWarigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtD3ShotokuWarigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD3ShotokuWarigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtD3ShotokuWarigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD3ShotokuWarigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShotokuWarigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD3ShotokuWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD3ShotokuWarigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD3ShotokuWarigaku.Location = New System.Drawing.Point(388, 584)
        Me.txtD3ShotokuWarigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD3ShotokuWarigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD3ShotokuWarigaku.Name = "txtD3ShotokuWarigaku"
        Me.txtD3ShotokuWarigaku.ReadOnly = True
        Me.txtD3ShotokuWarigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
    End Sub

End Class
