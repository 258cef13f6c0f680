Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input
Imports Infragistics.Win
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors
Imports Infragistics.Win.UltraWinTabControl
Imports Infragistics.Win.UltraWinTree


Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase

#Region "コントロールの初期化"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokiZeigakuKijyunGaku3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKijyunGaku3.Appearance = Appearance1
        Me.lblTokiZeigakuKijyunGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKijyunGaku3.Location = New System.Drawing.Point(532, 41)
        Me.lblTokiZeigakuKijyunGaku3.Name = "lblTokiZeigakuKijyunGaku3"
        Me.lblTokiZeigakuKijyunGaku3.Size = New System.Drawing.Size(24, 12)
        Me.lblTokiZeigakuKijyunGaku3.TabIndex = 0
        Me.lblTokiZeigakuKijyunGaku3.Text = "90"
        '
        'lblTokiZeigakuKijyunGaku1
        '
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblTokiZeigakuKijyunGaku1.Appearance = Appearance2
        Me.lblTokiZeigakuKijyunGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKijyunGaku1.JustifyFull = True
        Me.lblTokiZeigakuKijyunGaku1.Location = New System.Drawing.Point(422, 27)
        Me.lblTokiZeigakuKijyunGaku1.Name = "lblTokiZeigakuKijyunGaku1"
        Me.lblTokiZeigakuKijyunGaku1.Size = New System.Drawing.Size(189, 14)
        Me.lblTokiZeigakuKijyunGaku1.TabIndex = 0
        Me.lblTokiZeigakuKijyunGaku1.Text = "当期税額基準額"
        '
        'lblTokiHojinzeigaku3
        '
        Appearance3.TextVAlignAsString = "Top"
        Me.lblTokiHojinzeigaku3.Appearance = Appearance3
        Me.lblTokiHojinzeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku3.Location = New System.Drawing.Point(2, 96)
        Me.lblTokiHojinzeigaku3.Name = "lblTokiHojinzeigaku3"
        Me.lblTokiHojinzeigaku3.Size = New System.Drawing.Size(194, 12)
        Me.lblTokiHojinzeigaku3.TabIndex = 0
        Me.lblTokiHojinzeigaku3.Text = "若しくは｢13｣)"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(419, 109)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        '
        'txtTokiZeigakuKijyunGaku
        '
        Me.txtTokiZeigakuKijyunGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijyunGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZeigakuKijyunGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiZeigakuKijyunGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZeigakuKijyunGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZeigakuKijyunGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZeigakuKijyunGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijyunGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijyunGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZeigakuKijyunGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokiZeigakuKijyunGaku.Location = New System.Drawing.Point(665, 34)
        Me.txtTokiZeigakuKijyunGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZeigakuKijyunGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZeigakuKijyunGaku.Name = "txtTokiZeigakuKijyunGaku"
        Me.txtTokiZeigakuKijyunGaku.ReadOnly = True
        Me.txtTokiZeigakuKijyunGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiZeigakuKijyunGaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTokiZeigakuKijyunGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZeigakuKijyunGaku.TabIndex = 2
        Me.txtTokiZeigakuKijyunGaku.TabStop = False
        Me.txtTokiZeigakuKijyunGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiZeigakuKijyunGaku.Value = Nothing
        '
        'txtTokiHojinzeigaku
        '
        Me.txtTokiHojinzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiHojinzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiHojinzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTokiHojinzeigaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Sunken
        Me.txtTokiHojinzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiHojinzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiHojinzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinzeigaku.Location = New System.Drawing.Point(255, 76)
        Me.txtTokiHojinzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiHojinzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiHojinzeigaku.Name = "txtTokiHojinzeigaku"
        Me.txtTokiHojinzeigaku.ReadOnly = True
        Me.txtTokiHojinzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiHojinzeigaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTokiHojinzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.TabIndex = 0
        Me.txtTokiHojinzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiHojinzeigaku.Value = Nothing
        '
        'lblYen2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance4
        Me.lblYen2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(802, 29)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(18, 18)
        Me.lblYen2.TabIndex = 0
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine90.Location = New System.Drawing.Point(507, 173)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(1, 36)
        Me.JalnorexLine90.TabIndex = 0
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.Location = New System.Drawing.Point(349, 173)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 36)
        Me.JalnorexLine89.TabIndex = 0
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(822, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 210)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine87.LineWidth = 2
        Me.JalnorexLine87.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(2, 210)
        Me.JalnorexLine87.TabIndex = 0
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(218, 24)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 127)
        Me.JalnorexLine86.TabIndex = 0
        Me.JalnorexLine86.TabStop = False
        '
        'lblTokiZeigakuKijyunGakuNo
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblTokiZeigakuKijyunGakuNo.Appearance = Appearance5
        Me.lblTokiZeigakuKijyunGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZeigakuKijyunGakuNo.Location = New System.Drawing.Point(615, 27)
        Me.lblTokiZeigakuKijyunGakuNo.Name = "lblTokiZeigakuKijyunGakuNo"
        Me.lblTokiZeigakuKijyunGakuNo.Size = New System.Drawing.Size(19, 37)
        Me.lblTokiZeigakuKijyunGakuNo.TabIndex = 0
        Me.lblTokiZeigakuKijyunGakuNo.Text = "4"
        '
        'lblTokubetsuKojogaku2
        '
        Appearance6.TextVAlignAsString = "Top"
        Me.lblTokubetsuKojogaku2.Appearance = Appearance6
        Me.lblTokubetsuKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokubetsuKojogaku2.JustifyFull = True
        Me.lblTokubetsuKojogaku2.Location = New System.Drawing.Point(422, 89)
        Me.lblTokubetsuKojogaku2.Name = "lblTokubetsuKojogaku2"
        Me.lblTokubetsuKojogaku2.Size = New System.Drawing.Size(189, 13)
        Me.lblTokubetsuKojogaku2.TabIndex = 0
        Me.lblTokubetsuKojogaku2.Text = "((1)と(4)のうち少ない金額)+(3)"
        '
        'lblHojinzeigakuChokagaku2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Top"
        Me.lblHojinzeigakuChokagaku2.Appearance = Appearance7
        Me.lblHojinzeigakuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeigakuChokagaku2.Location = New System.Drawing.Point(422, 132)
        Me.lblHojinzeigakuChokagaku2.Name = "lblHojinzeigakuChokagaku2"
        Me.lblHojinzeigakuChokagaku2.Size = New System.Drawing.Size(189, 15)
        Me.lblHojinzeigakuChokagaku2.TabIndex = 0
        Me.lblHojinzeigakuChokagaku2.Text = "(1)－((5)－(3))"
        '
        'pnlFooter
        '
        Me.pnlFooter.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlFooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlFooter.Controls.Add(Me.lblTotalSpecialKojogaku)
        Me.pnlFooter.Controls.Add(Me.txtTotalSpecialKojogaku)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine22)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine96)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine95)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine94)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine92)
        Me.pnlFooter.Controls.Add(Me.lblTotal)
        Me.pnlFooter.Controls.Add(Me.txtTotalKojoKanogaku)
        Me.pnlFooter.Controls.Add(Me.txtTotalChokaKoseigaku)
        Me.pnlFooter.Controls.Add(Me.lblTotalChokaKoseigaku)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine10)
        Me.pnlFooter.Controls.Add(Me.JalnorexLine80)
        Me.pnlFooter.Location = New System.Drawing.Point(4, 461)
        Me.pnlFooter.Name = "pnlFooter"
        Me.pnlFooter.Size = New System.Drawing.Size(824, 48)
        Me.pnlFooter.TabIndex = 76
        '
        'lblTotalSpecialKojogaku
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTotalSpecialKojogaku.Appearance = Appearance8
        Me.lblTotalSpecialKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalSpecialKojogaku.Location = New System.Drawing.Point(667, 3)
        Me.lblTotalSpecialKojogaku.Name = "lblTotalSpecialKojogaku"
        Me.lblTotalSpecialKojogaku.Size = New System.Drawing.Size(60, 12)
        Me.lblTotalSpecialKojogaku.TabIndex = 69
        Me.lblTotalSpecialKojogaku.Text = "(5)-(3)"
        '
        'txtTotalSpecialKojogaku
        '
        Me.txtTotalSpecialKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSpecialKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalSpecialKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTotalSpecialKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalSpecialKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalSpecialKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalSpecialKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalSpecialKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSpecialKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalSpecialKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalSpecialKojogaku.Location = New System.Drawing.Point(681, 17)
        Me.txtTotalSpecialKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalSpecialKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalSpecialKojogaku.Name = "txtTotalSpecialKojogaku"
        Me.txtTotalSpecialKojogaku.ReadOnly = True
        Me.txtTotalSpecialKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalSpecialKojogaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTotalSpecialKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSpecialKojogaku.TabIndex = 69
        Me.txtTotalSpecialKojogaku.TabStop = False
        Me.txtTotalSpecialKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalSpecialKojogaku.Value = Nothing
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(665, 0)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine22.TabIndex = 67
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.LineWidth = 2
        Me.JalnorexLine96.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(2, 48)
        Me.JalnorexLine96.TabIndex = 0
        Me.JalnorexLine96.TabStop = False
        '
        'JalnorexLine95
        '
        Me.JalnorexLine95.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine95.Location = New System.Drawing.Point(507, 0)
        Me.JalnorexLine95.Name = "JalnorexLine95"
        Me.JalnorexLine95.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine95.TabIndex = 0
        Me.JalnorexLine95.TabStop = False
        '
        'JalnorexLine94
        '
        Me.JalnorexLine94.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine94.Location = New System.Drawing.Point(349, 0)
        Me.JalnorexLine94.Name = "JalnorexLine94"
        Me.JalnorexLine94.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine94.TabIndex = 0
        Me.JalnorexLine94.TabStop = False
        '
        'JalnorexLine92
        '
        Me.JalnorexLine92.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine92.LineWidth = 2
        Me.JalnorexLine92.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine92.Name = "JalnorexLine92"
        Me.JalnorexLine92.Size = New System.Drawing.Size(2, 48)
        Me.JalnorexLine92.TabIndex = 0
        Me.JalnorexLine92.TabStop = False
        '
        'SpecialDeductionForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlFooter)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Name = "frmHtsB06x06"
        Me.ReportClassName = New String() {"HtsB06x06Edit"}
        Me.Size = New System.Drawing.Size(850, 591)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlMeisai, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.pnlFooter, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlMeisai.ResumeLayout(False)
        CType(Me.txtKyuyoSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiSpecialKojogakuKoritsukaToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiSpecialKojogakuKurinobeToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKoyoSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKokyoKifuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKeizaiKikaishutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokusaisenryakuSpecialKikaishutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokkasenryakuKikaishutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuSpecialKojogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenkenkyuhiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoShikenkenkyuhiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoUpKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKyuyoChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenkenkyuhiSpecialKojogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiKojoKanogakuKoritsukaToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiKojoKanogakuKurinobeToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiKojoKanogakuJyohoToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiChokaKoseigakuKoritsukaToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiChokaKoseigakuKurinobeToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTekioSetsubiChokaKoseigakuJyohoToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKodoJohoSetsubiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKodoJohoSetsubiKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuSpecialToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoTokuteiKeieiKojoKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKeizaiKikaishutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKeizaiKikaishutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoShikenkenkyuhiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoShikenkenkyuhiKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKoyoChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKoyoKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKokyoKifuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNinteiKokyoKifuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenkenkyuhiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSpecialShikenkenkyuhiKojoKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShikenkenkyuhiKanogakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokusaisenryakuSpecialKikaishutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKokkasenryakuKikaishutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOkinawaKikaishutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuChokaKoseigakuToki, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChushoKikaishutokuKojoKanogakuZenkiKei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalChokaKoseigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinzeigakuChokagaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokubetsuKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKojoKanogaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        CType(Me.txtShikenKenkyuKobetsuHojinzeiSpecialKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiZeigakuKijyunGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiHojinzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlFooter.ResumeLayout(False)
        CType(Me.txtTotalSpecialKojogaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
