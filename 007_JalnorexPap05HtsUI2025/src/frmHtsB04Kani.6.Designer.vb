Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.UI.Converter
Imports Jalnorex.Pap05.Common2.UI
Partial Public Class frmHtsB04Kani
    Inherits frmHtsTreePageBase
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim AppearanceName105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName114 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName115 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName83 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName82 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceName81 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine105
        '
        JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine105.Location = New System.Drawing.Point(32, 280)
        JalnorexLine105.Name = "JalnorexLine105"
        JalnorexLine105.Size = New System.Drawing.Size(796, 1)
        JalnorexLine105.TabIndex = 1688
        JalnorexLine105.TabStop = False
        '
        'txtKessonKinSonkinSannyugakuShagaiKingaku
        '
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Location = New System.Drawing.Point(710, 1647)
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Name = "txtKessonKinSonkinSannyugakuShagaiKingaku"
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.ReadOnly = True
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Size = New System.Drawing.Size(104, 20)
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.TabIndex = 1686
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.TabStop = False
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSonkinSannyugakuShagaiKingaku.Value = Nothing
        '
        'JalnorexLabel20
        '
        AppearanceName105.TextHAlignAsString = "Center"
        AppearanceName105.TextVAlignAsString = "Middle"
        Me.JalnorexLabel20.Appearance = AppearanceName105
        Me.JalnorexLabel20.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel20.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel20.Location = New System.Drawing.Point(697, 1652)
        Me.JalnorexLabel20.Name = "JalnorexLabel20"
        Me.JalnorexLabel20.Size = New System.Drawing.Size(14, 13)
        Me.JalnorexLabel20.TabIndex = 1687
        Me.JalnorexLabel20.Text = "△"
        '
        'lblKessonKinSonkinSannyugakuAsterisk
        '
        AppearanceName91.TextHAlignAsString = "Center"
        AppearanceName91.TextVAlignAsString = "Middle"
        Me.lblKessonKinSonkinSannyugakuAsterisk.Appearance = AppearanceName91
        Me.lblKessonKinSonkinSannyugakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSonkinSannyugakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSonkinSannyugakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSonkinSannyugakuAsterisk.Location = New System.Drawing.Point(623, 1648)
        Me.lblKessonKinSonkinSannyugakuAsterisk.Name = "lblKessonKinSonkinSannyugakuAsterisk"
        Me.lblKessonKinSonkinSannyugakuAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblKessonKinSonkinSannyugakuAsterisk.TabIndex = 1685
        Me.lblKessonKinSonkinSannyugakuAsterisk.Text = "※"
        '
        'txtKessonKinSonkinSannyugaku
        '
        Me.txtKessonKinSonkinSannyugaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSonkinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSonkinSannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSonkinSannyugaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSonkinSannyugaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSonkinSannyugaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSonkinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSonkinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSonkinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSonkinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSonkinSannyugaku.Location = New System.Drawing.Point(367, 1646)
        Me.txtKessonKinSonkinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSonkinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSonkinSannyugaku.Name = "txtKessonKinSonkinSannyugaku"
        Me.txtKessonKinSonkinSannyugaku.ReadOnly = True
        Me.txtKessonKinSonkinSannyugaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSonkinSannyugaku.Size = New System.Drawing.Size(116, 20)
        Me.txtKessonKinSonkinSannyugaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSonkinSannyugaku.TabIndex = 1682
        Me.txtKessonKinSonkinSannyugaku.TabStop = False
        Me.txtKessonKinSonkinSannyugaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSonkinSannyugaku.Value = Nothing
        '
        'JalnorexLabel18
        '
        AppearanceName89.TextHAlignAsString = "Center"
        AppearanceName89.TextVAlignAsString = "Middle"
        Me.JalnorexLabel18.Appearance = AppearanceName89
        Me.JalnorexLabel18.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel18.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel18.Location = New System.Drawing.Point(352, 1651)
        Me.JalnorexLabel18.Name = "JalnorexLabel18"
        Me.JalnorexLabel18.Size = New System.Drawing.Size(14, 13)
        Me.JalnorexLabel18.TabIndex = 1683
        Me.JalnorexLabel18.Text = "△"
        '
        'lblKessonKinSonkinSannyugaku3
        '
        AppearanceName87.TextHAlignAsString = "Center"
        AppearanceName87.TextVAlignAsString = "Middle"
        Me.lblKessonKinSonkinSannyugaku3.Appearance = AppearanceName87
        Me.lblKessonKinSonkinSannyugaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSonkinSannyugaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSonkinSannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSonkinSannyugaku3.Location = New System.Drawing.Point(327, 1645)
        Me.lblKessonKinSonkinSannyugaku3.Name = "lblKessonKinSonkinSannyugaku3"
        Me.lblKessonKinSonkinSannyugaku3.Size = New System.Drawing.Size(21, 27)
        Me.lblKessonKinSonkinSannyugaku3.TabIndex = 1681
        Me.lblKessonKinSonkinSannyugaku3.Text = "40"
        '
        'JalnorexLine103
        '
        JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine103.Location = New System.Drawing.Point(1, 1676)
        JalnorexLine103.Name = "JalnorexLine103"
        JalnorexLine103.Size = New System.Drawing.Size(828, 1)
        JalnorexLine103.TabIndex = 1678
        JalnorexLine103.TabStop = False
        '
        'lblTusanEkikinAsterisk
        '
        AppearanceName111.TextHAlignAsString = "Center"
        AppearanceName111.TextVAlignAsString = "Middle"
        Me.lblTusanEkikinAsterisk.Appearance = AppearanceName111
        Me.lblTusanEkikinAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanEkikinAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanEkikinAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanEkikinAsterisk.Location = New System.Drawing.Point(623, 1687)
        Me.lblTusanEkikinAsterisk.Name = "lblTusanEkikinAsterisk"
        Me.lblTusanEkikinAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblTusanEkikinAsterisk.TabIndex = 1677
        Me.lblTusanEkikinAsterisk.Text = "※"
        '
        'lblTusanEkikin3
        '
        AppearanceName112.TextHAlignAsString = "Center"
        AppearanceName112.TextVAlignAsString = "Middle"
        Me.lblTusanEkikin3.Appearance = AppearanceName112
        Me.lblTusanEkikin3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanEkikin3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanEkikin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanEkikin3.Location = New System.Drawing.Point(327, 1682)
        Me.lblTusanEkikin3.Name = "lblTusanEkikin3"
        Me.lblTusanEkikin3.Size = New System.Drawing.Size(21, 27)
        Me.lblTusanEkikin3.TabIndex = 1675
        Me.lblTusanEkikin3.Text = "41"
        '
        'JalnorexLine101
        '
        JalnorexLine101.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine101.Location = New System.Drawing.Point(2, 1714)
        JalnorexLine101.Name = "JalnorexLine101"
        JalnorexLine101.Size = New System.Drawing.Size(828, 1)
        JalnorexLine101.TabIndex = 1671
        JalnorexLine101.TabStop = False
        '
        'lblKessonKinSashihikiTotalAsterisk
        '
        AppearanceName113.TextVAlignAsString = "Middle"
        Me.lblKessonKinSashihikiTotalAsterisk.Appearance = AppearanceName113
        Me.lblKessonKinSashihikiTotalAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSashihikiTotalAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSashihikiTotalAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSashihikiTotalAsterisk.Location = New System.Drawing.Point(623, 1717)
        Me.lblKessonKinSashihikiTotalAsterisk.Name = "lblKessonKinSashihikiTotalAsterisk"
        Me.lblKessonKinSashihikiTotalAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblKessonKinSashihikiTotalAsterisk.TabIndex = 1666
        Me.lblKessonKinSashihikiTotalAsterisk.Text = "外　※"
        '
        'txtKessonKinSashihikiTotalShagaiKingaku
        '
        Me.txtKessonKinSashihikiTotalShagaiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Location = New System.Drawing.Point(697, 1741)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Name = "txtKessonKinSashihikiTotalShagaiKingaku"
        Me.txtKessonKinSashihikiTotalShagaiKingaku.ReadOnly = True
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TabIndex = 1665
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TabStop = False
        Me.txtKessonKinSashihikiTotalShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalShagaiKingaku.Value = Nothing
        '
        'txtKessonKinSashihikiTotalShagaiKingakuSotogaki
        '
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Location = New System.Drawing.Point(697, 1718)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Name = "txtKessonKinSashihikiTotalShagaiKingakuSotogaki"
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.ReadOnly = True
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Size = New System.Drawing.Size(116, 20)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TabIndex = 1664
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TabStop = False
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalShagaiKingakuSotogaki.Value = Nothing
        '
        'txtKKessonKinSashihikiTotalRyuho
        '
        Me.txtKKessonKinSashihikiTotalRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKKessonKinSashihikiTotalRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKKessonKinSashihikiTotalRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKKessonKinSashihikiTotalRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKKessonKinSashihikiTotalRyuho.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKKessonKinSashihikiTotalRyuho.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKKessonKinSashihikiTotalRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKKessonKinSashihikiTotalRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKKessonKinSashihikiTotalRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKKessonKinSashihikiTotalRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKKessonKinSashihikiTotalRyuho.Location = New System.Drawing.Point(491, 1729)
        Me.txtKKessonKinSashihikiTotalRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKKessonKinSashihikiTotalRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKKessonKinSashihikiTotalRyuho.Name = "txtKKessonKinSashihikiTotalRyuho"
        Me.txtKKessonKinSashihikiTotalRyuho.ReadOnly = True
        Me.txtKKessonKinSashihikiTotalRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKKessonKinSashihikiTotalRyuho.Size = New System.Drawing.Size(128, 20)
        Me.txtKKessonKinSashihikiTotalRyuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKKessonKinSashihikiTotalRyuho.TabIndex = 1663
        Me.txtKKessonKinSashihikiTotalRyuho.TabStop = False
        Me.txtKKessonKinSashihikiTotalRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKKessonKinSashihikiTotalRyuho.Value = Nothing
        '
        'txtKessonKinSashihikiTotalSogaku
        '
        Me.txtKessonKinSashihikiTotalSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKinSashihikiTotalSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKessonKinSashihikiTotalSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKessonKinSashihikiTotalSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKinSashihikiTotalSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKessonKinSashihikiTotalSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKinSashihikiTotalSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKessonKinSashihikiTotalSogaku.Location = New System.Drawing.Point(355, 1729)
        Me.txtKessonKinSashihikiTotalSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKinSashihikiTotalSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKinSashihikiTotalSogaku.Name = "txtKessonKinSashihikiTotalSogaku"
        Me.txtKessonKinSashihikiTotalSogaku.ReadOnly = True
        Me.txtKessonKinSashihikiTotalSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKinSashihikiTotalSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtKessonKinSashihikiTotalSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKinSashihikiTotalSogaku.TabIndex = 1662
        Me.txtKessonKinSashihikiTotalSogaku.TabStop = False
        Me.txtKessonKinSashihikiTotalSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKinSashihikiTotalSogaku.Value = Nothing
        '
        'lblKessonKinSashihikiTotal1
        '
        AppearanceName114.TextHAlignAsString = "Center"
        AppearanceName114.TextVAlignAsString = "Middle"
        Me.lblKessonKinSashihikiTotal1.Appearance = AppearanceName114
        Me.lblKessonKinSashihikiTotal1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSashihikiTotal1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSashihikiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSashihikiTotal1.Location = New System.Drawing.Point(7, 1717)
        Me.lblKessonKinSashihikiTotal1.Name = "lblKessonKinSashihikiTotal1"
        Me.lblKessonKinSashihikiTotal1.Size = New System.Drawing.Size(316, 46)
        Me.lblKessonKinSashihikiTotal1.TabIndex = 1661
        Me.lblKessonKinSashihikiTotal1.Text = "差　　　　　　引　　　　　　　計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lblKessonKinSashihikiTotal2
        '
        AppearanceName115.TextHAlignAsString = "Center"
        AppearanceName115.TextVAlignAsString = "Middle"
        Me.lblKessonKinSashihikiTotal2.Appearance = AppearanceName115
        Me.lblKessonKinSashihikiTotal2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSashihikiTotal2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSashihikiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSashihikiTotal2.Location = New System.Drawing.Point(328, 1719)
        Me.lblKessonKinSashihikiTotal2.Name = "lblKessonKinSashihikiTotal2"
        Me.lblKessonKinSashihikiTotal2.Size = New System.Drawing.Size(20, 40)
        Me.lblKessonKinSashihikiTotal2.TabIndex = 1660
        Me.lblKessonKinSashihikiTotal2.Text = "43"
        '
        'JalnorexLine98
        '
        JalnorexLine98.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        JalnorexLine98.Location = New System.Drawing.Point(2, 1895)
        JalnorexLine98.Name = "JalnorexLine98"
        JalnorexLine98.Size = New System.Drawing.Size(828, 1)
        JalnorexLine98.TabIndex = 1659
        JalnorexLine98.TabStop = False
        '
        'lblForeignShotokuZeiSogaku11
        '
        AppearanceName83.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiSogaku11.Appearance = AppearanceName83
        Me.lblForeignShotokuZeiSogaku11.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuZeiSogaku11.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuZeiSogaku11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiSogaku11.JustifyFull = True
        Me.lblForeignShotokuZeiSogaku11.Location = New System.Drawing.Point(6, 1422)
        Me.lblForeignShotokuZeiSogaku11.Name = "lblForeignShotokuZeiSogaku11"
        Me.lblForeignShotokuZeiSogaku11.Size = New System.Drawing.Size(316, 12)
        Me.lblForeignShotokuZeiSogaku11.TabIndex = 1658
        Me.lblForeignShotokuZeiSogaku11.Text = "係る控除対象所得税額等相当額"
        '
        'txtForeignShotokuZeiShagaiKingaku
        '
        Me.txtForeignShotokuZeiShagaiKingaku.BackColor = System.Drawing.Color.White
        Me.txtForeignShotokuZeiShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuZeiShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignShotokuZeiShagaiKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotokuZeiShagaiKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtForeignShotokuZeiShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuZeiShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuZeiShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignShotokuZeiShagaiKingaku.Location = New System.Drawing.Point(697, 1410)
        Me.txtForeignShotokuZeiShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuZeiShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuZeiShagaiKingaku.Name = "txtForeignShotokuZeiShagaiKingaku"
        Me.txtForeignShotokuZeiShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignShotokuZeiShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtForeignShotokuZeiShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiShagaiKingaku.TabIndex = 18
        Me.txtForeignShotokuZeiShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuZeiShagaiKingaku.Value = Nothing
        '
        'txtForeignShotokuZeiSogaku1
        '
        Me.txtForeignShotokuZeiSogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignShotokuZeiSogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignShotokuZeiSogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignShotokuZeiSogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtForeignShotokuZeiSogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtForeignShotokuZeiSogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtForeignShotokuZeiSogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtForeignShotokuZeiSogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignShotokuZeiSogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtForeignShotokuZeiSogaku1.Location = New System.Drawing.Point(355, 1410)
        Me.txtForeignShotokuZeiSogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignShotokuZeiSogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignShotokuZeiSogaku1.Name = "txtForeignShotokuZeiSogaku1"
        Me.txtForeignShotokuZeiSogaku1.ReadOnly = True
        Me.txtForeignShotokuZeiSogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndCursor, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.CommitAndReverseCursor, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignShotokuZeiSogaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtForeignShotokuZeiSogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiSogaku1.TabIndex = 1655
        Me.txtForeignShotokuZeiSogaku1.TabStop = False
        Me.txtForeignShotokuZeiSogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuZeiSogaku1.Value = Nothing
        '
        'lblGaikokuHojinZeiKojoSotogakuOther
        '
        AppearanceName82.TextHAlignAsString = "Center"
        AppearanceName82.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Appearance = AppearanceName82
        Me.lblGaikokuHojinZeiKojoSotogakuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZeiKojoSotogakuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Location = New System.Drawing.Point(625, 1412)
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Name = "lblGaikokuHojinZeiKojoSotogakuOther"
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Size = New System.Drawing.Size(68, 18)
        Me.lblGaikokuHojinZeiKojoSotogakuOther.TabIndex = 1657
        Me.lblGaikokuHojinZeiKojoSotogakuOther.Text = "そ の 他"
        '
        'lblForeignShotokuZeiSogaku1
        '
        AppearanceName81.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiSogaku1.Appearance = AppearanceName81
        Me.lblForeignShotokuZeiSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuZeiSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuZeiSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiSogaku1.JustifyFull = True
    End Sub

End Class
