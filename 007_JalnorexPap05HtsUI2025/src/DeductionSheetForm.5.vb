Imports Jalnorex.Pap05.Framework.Library.Attribute
Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase

#Region "InitializeComponent"

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart16()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokiRiekiKessonGaku2
        '
        Me.lblTokiRiekiKessonGaku2.Location = New System.Drawing.Point(329, 25)
        Me.lblTokiRiekiKessonGaku2.Name = "lblTokiRiekiKessonGaku2"
        Me.lblTokiRiekiKessonGaku2.Size = New System.Drawing.Size(20, 20)
        Me.lblTokiRiekiKessonGaku2.TabIndex = 88
        Me.lblTokiRiekiKessonGaku2.Text = "1"
        '
        'lblTokiRiekiKessonGaku1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonGaku1.Appearance = Appearance1
        Me.lblTokiRiekiKessonGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonGaku1.Location = New System.Drawing.Point(24, 28)
        Me.lblTokiRiekiKessonGaku1.Name = "lblTokiRiekiKessonGaku1"
        Me.lblTokiRiekiKessonGaku1.Size = New System.Drawing.Size(288, 20)
        Me.lblTokiRiekiKessonGaku1.TabIndex = 84
        Me.lblTokiRiekiKessonGaku1.Text = "当 期 利 益 又 は 当 期 欠 損 の 額"
        '
        'lblTokiRiekiKessonHaito
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTokiRiekiKessonHaito.Appearance = Appearance2
        Me.lblTokiRiekiKessonHaito.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiRiekiKessonHaito.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiRiekiKessonHaito.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRiekiKessonHaito.Location = New System.Drawing.Point(626, 8)
        Me.lblTokiRiekiKessonHaito.Name = "lblTokiRiekiKessonHaito"
        Me.lblTokiRiekiKessonHaito.Size = New System.Drawing.Size(68, 20)
        Me.lblTokiRiekiKessonHaito.TabIndex = 92
        Me.lblTokiRiekiKessonHaito.Text = "配　　当"
        '
        'txtTokiRiekiKessonOther
        '
        Me.txtTokiRiekiKessonOther.BackColor = System.Drawing.Color.White
        Me.txtTokiRiekiKessonOther.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonOther.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiRiekiKessonOther.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonOther.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTokiRiekiKessonOther.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonOther.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonOther.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonOther.Location = New System.Drawing.Point(697, 41)
        Me.txtTokiRiekiKessonOther.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonOther.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonOther.Name = "txtTokiRiekiKessonOther"
        Me.txtTokiRiekiKessonOther.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterExit, GrapeCity.Win.Input.KeyActions.ShiftEnterExit})
        Me.txtTokiRiekiKessonOther.Size = New System.Drawing.Size(116, 20)
        Me.txtTokiRiekiKessonOther.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonOther.TabIndex = 3
        Me.txtTokiRiekiKessonOther.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiRiekiKessonOther.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 67)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine18.TabIndex = 111
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(32, 98)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine17.TabIndex = 118
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine15.Location = New System.Drawing.Point(32, 129)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine15.TabIndex = 113
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(32, 67)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 1093)
        Me.JalnorexLine8.TabIndex = 1204
        Me.JalnorexLine8.TabStop = False
        '
        'txtTokiRiekiKessonGaku2
        '
        Me.txtTokiRiekiKessonGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiRiekiKessonGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiRiekiKessonGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiRiekiKessonGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiRiekiKessonGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku2.Location = New System.Drawing.Point(490, 25)
        Me.txtTokiRiekiKessonGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonGaku2.Name = "txtTokiRiekiKessonGaku2"
        Me.txtTokiRiekiKessonGaku2.ReadOnly = True
        Me.txtTokiRiekiKessonGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterExit, GrapeCity.Win.Input.KeyActions.ShiftEnterExit})
        Me.txtTokiRiekiKessonGaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtTokiRiekiKessonGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku2.TabIndex = 0
        Me.txtTokiRiekiKessonGaku2.TabStop = False
        Me.txtTokiRiekiKessonGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiRiekiKessonGaku2.Value = Nothing
        '
        'txtTokiRiekiKessonGaku1
        '
        Me.txtTokiRiekiKessonGaku1.BackColor = System.Drawing.Color.White
        Me.txtTokiRiekiKessonGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTokiRiekiKessonGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiRiekiKessonGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiRiekiKessonGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku1.Location = New System.Drawing.Point(354, 25)
        Me.txtTokiRiekiKessonGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonGaku1.Name = "txtTokiRiekiKessonGaku1"
        Me.txtTokiRiekiKessonGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterExit, GrapeCity.Win.Input.KeyActions.ShiftEnterExit})
        Me.txtTokiRiekiKessonGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtTokiRiekiKessonGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Inherit, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku1.TabIndex = 1
        Me.txtTokiRiekiKessonGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiRiekiKessonGaku1.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine10.Location = New System.Drawing.Point(622, 34)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(206, 1)
        Me.JalnorexLine10.TabIndex = 97
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(622, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 2292)
        Me.JalnorexLine7.TabIndex = 91
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(350, -8)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 2300)
        Me.JalnorexLine5.TabIndex = 87
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(326, -8)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 2300)
        Me.JalnorexLine4.TabIndex = 86
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 2292)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'lblEn1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance3
        Me.lblEn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(466, 4)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(20, 16)
        Me.lblEn1.TabIndex = 89
        Me.lblEn1.Text = "円"
        '
        'lblEn2
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance4
        Me.lblEn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(602, 4)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(20, 16)
        Me.lblEn2.TabIndex = 93
        Me.lblEn2.Text = "円"
        '
        'lblKasanFutaiZei2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKasanFutaiZei2.Appearance = Appearance5
        Me.lblKasanFutaiZei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanFutaiZei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanFutaiZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanFutaiZei2.JustifyFull = True
        Me.lblKasanFutaiZei2.Location = New System.Drawing.Point(36, 175)
        Me.lblKasanFutaiZei2.Name = "lblKasanFutaiZei2"
        Me.lblKasanFutaiZei2.Size = New System.Drawing.Size(288, 16)
        Me.lblKasanFutaiZei2.TabIndex = 107
        Me.lblKasanFutaiZei2.Text = "加算金、延滞金(延納分を除く。)及び過怠税"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine25.Location = New System.Drawing.Point(621, 98)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(73, 31)
        Me.JalnorexLine25.TabIndex = 119
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine44.Location = New System.Drawing.Point(621, 67)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(74, 31)
        Me.JalnorexLine44.TabIndex = 125
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine43.Location = New System.Drawing.Point(621, 130)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(73, 29)
        Me.JalnorexLine43.TabIndex = 123
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine49.Location = New System.Drawing.Point(693, 98)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(136, 31)
        Me.JalnorexLine49.TabIndex = 120
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine52.Location = New System.Drawing.Point(693, 68)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(135, 30)
        Me.JalnorexLine52.TabIndex = 126
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine51.Location = New System.Drawing.Point(693, 130)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(135, 29)
        Me.JalnorexLine51.TabIndex = 124
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine54.Location = New System.Drawing.Point(484, 160)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(138, 30)
        Me.JalnorexLine54.TabIndex = 128
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine45.Location = New System.Drawing.Point(621, 191)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(73, 29)
        Me.JalnorexLine45.TabIndex = 129
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine53.Location = New System.Drawing.Point(693, 191)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(135, 29)
        Me.JalnorexLine53.TabIndex = 130
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine46.Location = New System.Drawing.Point(621, 612)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(73, 29)
        Me.JalnorexLine46.TabIndex = 146
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine56.Location = New System.Drawing.Point(693, 611)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(136, 30)
        Me.JalnorexLine56.TabIndex = 147
        Me.JalnorexLine56.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine47.Location = New System.Drawing.Point(621, 642)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(73, 26)
        Me.JalnorexLine47.TabIndex = 150
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine48.Location = New System.Drawing.Point(621, 782)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(73, 27)
        Me.JalnorexLine48.TabIndex = 160
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine57.Location = New System.Drawing.Point(693, 641)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(136, 27)
        Me.JalnorexLine57.TabIndex = 151
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine60.Location = New System.Drawing.Point(693, 782)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(136, 27)
        Me.JalnorexLine60.TabIndex = 161
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine59.Location = New System.Drawing.Point(485, 669)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine59.TabIndex = 156
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine61.Location = New System.Drawing.Point(485, 809)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine61.TabIndex = 164
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine91.Location = New System.Drawing.Point(485, 1920)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(138, 40)
        Me.JalnorexLine91.TabIndex = 271
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine90.Location = New System.Drawing.Point(485, 1684)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(138, 29)
        Me.JalnorexLine90.TabIndex = 257
        Me.JalnorexLine90.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine71.Location = New System.Drawing.Point(484, 1421)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine71.TabIndex = 199
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine70.Location = New System.Drawing.Point(484, 1390)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(138, 30)
        Me.JalnorexLine70.TabIndex = 193
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine37.Location = New System.Drawing.Point(485, 698)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine37.TabIndex = 1483
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine103.Location = New System.Drawing.Point(485, 726)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine103.TabIndex = 1504
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine104.Location = New System.Drawing.Point(485, 754)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine104.TabIndex = 1509
        Me.JalnorexLine104.TabStop = False
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine105.Location = New System.Drawing.Point(622, 2216)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(73, 28)
        Me.JalnorexLine105.TabIndex = 1518
        Me.JalnorexLine105.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine106.Location = New System.Drawing.Point(693, 2217)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(135, 27)
        Me.JalnorexLine106.TabIndex = 1519
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine107.Location = New System.Drawing.Point(621, 1597)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(73, 28)
        Me.JalnorexLine107.TabIndex = 1521
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine86.Location = New System.Drawing.Point(693, 1597)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(136, 28)
        Me.JalnorexLine86.TabIndex = 224
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine110
        '
        Me.JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine110.Location = New System.Drawing.Point(485, 1343)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(138, 46)
        Me.JalnorexLine110.TabIndex = 1534
        Me.JalnorexLine110.TabStop = False
        '
        'lblGensan
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblGensan.Appearance = Appearance6
        Me.lblGensan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensan.Location = New System.Drawing.Point(2, 602)
        Me.lblGensan.Name = "lblGensan"
        Me.lblGensan.Size = New System.Drawing.Size(30, 452)
        Me.lblGensan.TabIndex = 142
        Me.lblGensan.Text = "減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'lblKasan
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKasan.Appearance = Appearance7
        Me.lblKasan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasan.Location = New System.Drawing.Point(2, 88)
        Me.lblKasan.Name = "lblKasan"
        Me.lblKasan.Size = New System.Drawing.Size(30, 480)
        Me.lblKasan.TabIndex = 99
        Me.lblKasan.Text = "加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLine115
        '
        Me.JalnorexLine115.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine115.Location = New System.Drawing.Point(622, 2068)
        Me.JalnorexLine115.Name = "JalnorexLine115"
        Me.JalnorexLine115.Size = New System.Drawing.Size(72, 61)
        Me.JalnorexLine115.TabIndex = 1568
        Me.JalnorexLine115.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine116.Location = New System.Drawing.Point(693, 2068)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(136, 61)
        Me.JalnorexLine116.TabIndex = 1569
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine126.Location = New System.Drawing.Point(485, 1207)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(138, 29)
        Me.JalnorexLine126.TabIndex = 1592
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Framework.UI.JalnorexLine.LineTypes.CornerLTR
        Me.JalnorexLine127.Location = New System.Drawing.Point(484, 1237)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(138, 29)
        Me.JalnorexLine127.TabIndex = 1599
        Me.JalnorexLine127.TabStop = False
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Appearance = Appearance8
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.JustifyFull = True
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Location = New System.Drawing.Point(8, 1670)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Size = New System.Drawing.Size(316, 14)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.TabIndex = 1656
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Text = "災害損失欠損金額の益金算入額"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Appearance = Appearance9
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.JustifyFull = True
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Location = New System.Drawing.Point(8, 1656)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.TabIndex = 1655
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Text = "中間申告における繰戻しによる還付に係る"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Appearance = Appearance10
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Location = New System.Drawing.Point(328, 1659)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Size = New System.Drawing.Size(21, 22)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.TabIndex = 1652
    End Sub
#End Region

End Class
