Partial Public Class frmHtsB04Kani
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart13()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine16.Location = New System.Drawing.Point(32, 168)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(796, 1)
        Me.JalnorexLine16.TabIndex = 102
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(32, 56)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 1074)
        Me.JalnorexLine8.TabIndex = 93
        Me.JalnorexLine8.TabStop = False
        '
        'txtTokiRiekiKessonGaku2
        '
        Me.txtTokiRiekiKessonGaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiRiekiKessonGaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiRiekiKessonGaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtTokiRiekiKessonGaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiRiekiKessonGaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiRiekiKessonGaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiRiekiKessonGaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EndAreaFirst, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiRiekiKessonGaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiRiekiKessonGaku2.Location = New System.Drawing.Point(491, 20)
        Me.txtTokiRiekiKessonGaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiRiekiKessonGaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiRiekiKessonGaku2.Name = "txtTokiRiekiKessonGaku2"
        Me.txtTokiRiekiKessonGaku2.ReadOnly = True
        Me.txtTokiRiekiKessonGaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiRiekiKessonGaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtTokiRiekiKessonGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EndAreaFirst, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiRiekiKessonGaku2.TabIndex = 11
        Me.txtTokiRiekiKessonGaku2.TabStop = False
        Me.txtTokiRiekiKessonGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiRiekiKessonGaku2.Value = Nothing
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait
        Me.JalnorexLine10.Location = New System.Drawing.Point(622, 28)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(206, 1)
        Me.JalnorexLine10.TabIndex = 85
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(326, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 1945)
        Me.JalnorexLine4.TabIndex = 77
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1946)
        Me.JalnorexLine3.TabIndex = 74
        Me.JalnorexLine3.TabStop = False
        '
        'lblGensan
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblGensan.Appearance = Appearance10
        Me.lblGensan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensan.Location = New System.Drawing.Point(8, 572)
        Me.lblGensan.Name = "lblGensan"
        Me.lblGensan.Size = New System.Drawing.Size(24, 454)
        Me.lblGensan.TabIndex = 138
        Me.lblGensan.Text = "減" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        '
        'JalnorexLabel3
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.JalnorexLabel3.Appearance = Appearance11
        Me.JalnorexLabel3.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel3.Location = New System.Drawing.Point(696, 1782)
        Me.JalnorexLabel3.Name = "JalnorexLabel3"
        Me.JalnorexLabel3.Size = New System.Drawing.Size(14, 13)
        Me.JalnorexLabel3.TabIndex = 232
        Me.JalnorexLabel3.Text = "△"
        '
        'JalnorexLabel2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.JalnorexLabel2.Appearance = Appearance12
        Me.JalnorexLabel2.BackColorInternal = System.Drawing.Color.Transparent
        Me.JalnorexLabel2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel2.Location = New System.Drawing.Point(353, 1782)
        Me.JalnorexLabel2.Name = "JalnorexLabel2"
        Me.JalnorexLabel2.Size = New System.Drawing.Size(14, 13)
        Me.JalnorexLabel2.TabIndex = 230
        Me.JalnorexLabel2.Text = "△"
        '
        'lblEn1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance13
        Me.lblEn1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(467, 3)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(20, 20)
        Me.lblEn1.TabIndex = 79
        Me.lblEn1.Text = "円"
        '
        'lblEn2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance14
        Me.lblEn2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblEn2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(603, 3)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(20, 20)
        Me.lblEn2.TabIndex = 81
        Me.lblEn2.Text = "円"
        '
        'lblKasanShichosonZei1
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKasanShichosonZei1.Appearance = Appearance15
        Me.lblKasanShichosonZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanShichosonZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanShichosonZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanShichosonZei1.JustifyFull = True
        Me.lblKasanShichosonZei1.Location = New System.Drawing.Point(35, 85)
        Me.lblKasanShichosonZei1.Name = "lblKasanShichosonZei1"
        Me.lblKasanShichosonZei1.Size = New System.Drawing.Size(289, 25)
        Me.lblKasanShichosonZei1.TabIndex = 97
        Me.lblKasanShichosonZei1.Text = "損金経理をした道府県民税及び市町村民税"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine34.Location = New System.Drawing.Point(485, 225)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine34.TabIndex = 120
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine54
        '
        Me.JalnorexLine54.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine54.Location = New System.Drawing.Point(485, 140)
        Me.JalnorexLine54.Name = "JalnorexLine54"
        Me.JalnorexLine54.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine54.TabIndex = 119
        Me.JalnorexLine54.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine45.Location = New System.Drawing.Point(620, 168)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(75, 29)
        Me.JalnorexLine45.TabIndex = 126
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine44.Location = New System.Drawing.Point(621, 55)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(74, 28)
        Me.JalnorexLine44.TabIndex = 124
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine43.Location = New System.Drawing.Point(621, 111)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(74, 29)
        Me.JalnorexLine43.TabIndex = 123
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine25.Location = New System.Drawing.Point(622, 83)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(74, 28)
        Me.JalnorexLine25.TabIndex = 121
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine52.Location = New System.Drawing.Point(690, 56)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(137, 28)
        Me.JalnorexLine52.TabIndex = 131
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine51.Location = New System.Drawing.Point(692, 111)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(137, 29)
        Me.JalnorexLine51.TabIndex = 130
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine49.Location = New System.Drawing.Point(690, 84)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(137, 28)
        Me.JalnorexLine49.TabIndex = 128
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine53.Location = New System.Drawing.Point(688, 168)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(141, 29)
        Me.JalnorexLine53.TabIndex = 132
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine61.Location = New System.Drawing.Point(480, 779)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(144, 31)
        Me.JalnorexLine61.TabIndex = 166
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine59.Location = New System.Drawing.Point(483, 629)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(141, 32)
        Me.JalnorexLine59.TabIndex = 151
        Me.JalnorexLine59.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine48.Location = New System.Drawing.Point(622, 749)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(73, 30)
        Me.JalnorexLine48.TabIndex = 159
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine47.Location = New System.Drawing.Point(621, 597)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(74, 32)
        Me.JalnorexLine47.TabIndex = 152
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine60
        '
        Me.JalnorexLine60.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine60.Location = New System.Drawing.Point(692, 749)
        Me.JalnorexLine60.Name = "JalnorexLine60"
        Me.JalnorexLine60.Size = New System.Drawing.Size(138, 30)
        Me.JalnorexLine60.TabIndex = 160
        Me.JalnorexLine60.TabStop = False
        '
        'JalnorexLine57
        '
        Me.JalnorexLine57.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine57.Location = New System.Drawing.Point(692, 597)
        Me.JalnorexLine57.Name = "JalnorexLine57"
        Me.JalnorexLine57.Size = New System.Drawing.Size(137, 32)
        Me.JalnorexLine57.TabIndex = 153
        Me.JalnorexLine57.TabStop = False
        '
        'JalnorexLine71
        '
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine71.Location = New System.Drawing.Point(481, 1361)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(142, 37)
        Me.JalnorexLine71.TabIndex = 191
        Me.JalnorexLine71.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine70.Location = New System.Drawing.Point(481, 1321)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(142, 40)
        Me.JalnorexLine70.TabIndex = 185
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine91.Location = New System.Drawing.Point(482, 1764)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(141, 50)
        Me.JalnorexLine91.TabIndex = 231
        Me.JalnorexLine91.TabStop = False
        '
        'txtYakuinKyuyoFusannyugaku1
        '
        Me.txtYakuinKyuyoFusannyugaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYakuinKyuyoFusannyugaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYakuinKyuyoFusannyugaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtYakuinKyuyoFusannyugaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYakuinKyuyoFusannyugaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYakuinKyuyoFusannyugaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYakuinKyuyoFusannyugaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYakuinKyuyoFusannyugaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.EndAreaFirst, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKyuyoFusannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYakuinKyuyoFusannyugaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtYakuinKyuyoFusannyugaku1.Location = New System.Drawing.Point(355, 200)
        Me.txtYakuinKyuyoFusannyugaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYakuinKyuyoFusannyugaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYakuinKyuyoFusannyugaku1.Name = "txtYakuinKyuyoFusannyugaku1"
        Me.txtYakuinKyuyoFusannyugaku1.ReadOnly = True
        Me.txtYakuinKyuyoFusannyugaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.EmptyString, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYakuinKyuyoFusannyugaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtYakuinKyuyoFusannyugaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.EndAreaFirst, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtYakuinKyuyoFusannyugaku1.TabIndex = 34
        Me.txtYakuinKyuyoFusannyugaku1.TabStop = False
        Me.txtYakuinKyuyoFusannyugaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtYakuinKyuyoFusannyugaku1.Value = Nothing
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine33.Location = New System.Drawing.Point(485, 196)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(138, 28)
        Me.JalnorexLine33.TabIndex = 120
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine36.Location = New System.Drawing.Point(485, 661)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(139, 32)
        Me.JalnorexLine36.TabIndex = 1463
        Me.JalnorexLine36.TabStop = False
        '
        'lblGensanForeign3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblGensanForeign3.Appearance = Appearance1
        Me.lblGensanForeign3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanForeign3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanForeign3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanForeign3.Location = New System.Drawing.Point(625, 668)
        Me.lblGensanForeign3.Name = "lblGensanForeign3"
        Me.lblGensanForeign3.Size = New System.Drawing.Size(68, 18)
        Me.lblGensanForeign3.TabIndex = 1464
        Me.lblGensanForeign3.Text = "※"
        '
        'JalnorexLine88
        '
        Me.JalnorexLine88.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine88.Location = New System.Drawing.Point(484, 722)
        Me.JalnorexLine88.Name = "JalnorexLine88"
        Me.JalnorexLine88.Size = New System.Drawing.Size(139, 27)
        Me.JalnorexLine88.TabIndex = 1475
        Me.JalnorexLine88.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine87.Location = New System.Drawing.Point(485, 694)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(138, 27)
        Me.JalnorexLine87.TabIndex = 1474
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine89.Location = New System.Drawing.Point(619, 1861)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(76, 35)
        Me.JalnorexLine89.TabIndex = 1485
        Me.JalnorexLine89.TabStop = False
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine127.Location = New System.Drawing.Point(481, 1207)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(143, 31)
        Me.JalnorexLine127.TabIndex = 1630
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine126.Location = New System.Drawing.Point(481, 1177)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(143, 31)
        Me.JalnorexLine126.TabIndex = 1639
        Me.JalnorexLine126.TabStop = False
        '
        'lblGensanJuzo1
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblGensanJuzo1.Appearance = Appearance24
        Me.lblGensanJuzo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGensanJuzo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGensanJuzo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGensanJuzo1.JustifyFull = True
        Me.lblGensanJuzo1.Location = New System.Drawing.Point(37, 695)
        Me.lblGensanJuzo1.Name = "lblGensanJuzo1"
        Me.lblGensanJuzo1.Size = New System.Drawing.Size(288, 26)
        Me.lblGensanJuzo1.TabIndex = 1470
        Me.lblGensanJuzo1.Text = "受贈益の益金不算入額"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Appearance = Appearance16
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Location = New System.Drawing.Point(328, 1528)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Size = New System.Drawing.Size(20, 24)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.TabIndex = 1643
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku3.Text = "37"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Appearance = Appearance17
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.JustifyFull = True
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Location = New System.Drawing.Point(3, 1539)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Size = New System.Drawing.Size(316, 14)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.TabIndex = 1649
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku2.Text = "災害損失欠損金額の益金算入額"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Appearance = Appearance18
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.JustifyFull = True
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Location = New System.Drawing.Point(4, 1525)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.TabIndex = 1648
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogaku1.Text = "中間申告における繰戻しによる還付に係る"
        '
        'lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Appearance = Appearance19
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Location = New System.Drawing.Point(624, 1530)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Name = "lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk"
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Size = New System.Drawing.Size(68, 22)
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.TabIndex = 1647
        Me.lblChukanKurimodoshiKampuSaigaiKessonEkikinSogakuAsterisk.Text = "※"
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine24.Location = New System.Drawing.Point(485, 1523)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(139, 32)
        Me.JalnorexLine24.TabIndex = 1646
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.JalnorexLine50.Location = New System.Drawing.Point(485, 1397)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(138, 47)
        Me.JalnorexLine50.TabIndex = 1656
        Me.JalnorexLine50.TabStop = False
        '
        'lblTusanEkikin4
        '
        Me.lblTusanEkikin4.Enabled = False
        Me.lblTusanEkikin4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTusanEkikin4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.lblTusanEkikin4.Location = New System.Drawing.Point(484, 1676)
        Me.lblTusanEkikin4.Name = "lblTusanEkikin4"
        Me.lblTusanEkikin4.Size = New System.Drawing.Size(140, 38)
        Me.lblTusanEkikin4.TabIndex = 1676
        Me.lblTusanEkikin4.TabStop = False
        '
        'lblKessonKinSonkinSannyugaku4
        '
        Me.lblKessonKinSonkinSannyugaku4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Portrait2
        Me.lblKessonKinSonkinSannyugaku4.Location = New System.Drawing.Point(481, 1637)
        Me.lblKessonKinSonkinSannyugaku4.Name = "lblKessonKinSonkinSannyugaku4"
        Me.lblKessonKinSonkinSannyugaku4.Size = New System.Drawing.Size(143, 40)
        Me.lblKessonKinSonkinSannyugaku4.TabIndex = 1684
        Me.lblKessonKinSonkinSannyugaku4.TabStop = False
        '
        'lblKessonKinSonkinSannyugaku2
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKessonKinSonkinSannyugaku2.Appearance = Appearance20
        Me.lblKessonKinSonkinSannyugaku2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSonkinSannyugaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSonkinSannyugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSonkinSannyugaku2.JustifyFull = True
        Me.lblKessonKinSonkinSannyugaku2.Location = New System.Drawing.Point(3, 1654)
        Me.lblKessonKinSonkinSannyugaku2.Name = "lblKessonKinSonkinSannyugaku2"
        Me.lblKessonKinSonkinSannyugaku2.Size = New System.Drawing.Size(316, 24)
        Me.lblKessonKinSonkinSannyugaku2.TabIndex = 1679
        Me.lblKessonKinSonkinSannyugaku2.Text = "場合の再生等欠損金の損金算入額"
        '
        'lblKessonKinSonkinSannyugaku1
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKessonKinSonkinSannyugaku1.Appearance = Appearance21
        Me.lblKessonKinSonkinSannyugaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKessonKinSonkinSannyugaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKessonKinSonkinSannyugaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKinSonkinSannyugaku1.JustifyFull = True
        Me.lblKessonKinSonkinSannyugaku1.Location = New System.Drawing.Point(4, 1637)
        Me.lblKessonKinSonkinSannyugaku1.Name = "lblKessonKinSonkinSannyugaku1"
        Me.lblKessonKinSonkinSannyugaku1.Size = New System.Drawing.Size(316, 24)
        Me.lblKessonKinSonkinSannyugaku1.TabIndex = 1680
        Me.lblKessonKinSonkinSannyugaku1.Text = "更生欠損金又は民事再生等評価換えが行われる"
        '
        'lblTusanEkikin2
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTusanEkikin2.Appearance = Appearance22
        Me.lblTusanEkikin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanEkikin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanEkikin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanEkikin2.JustifyFull = True
        Me.lblTusanEkikin2.Location = New System.Drawing.Point(3, 1696)
        Me.lblTusanEkikin2.Name = "lblTusanEkikin2"
        Me.lblTusanEkikin2.Size = New System.Drawing.Size(316, 17)
        Me.lblTusanEkikin2.TabIndex = 1673
        Me.lblTusanEkikin2.Text = "通算対象所得金額の益金算入額"
        '
        'lblTusanEkikin1
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblTusanEkikin1.Appearance = Appearance23
        Me.lblTusanEkikin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanEkikin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanEkikin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanEkikin1.JustifyFull = True
        Me.lblTusanEkikin1.Location = New System.Drawing.Point(3, 1676)
        Me.lblTusanEkikin1.Name = "lblTusanEkikin1"
        Me.lblTusanEkikin1.Size = New System.Drawing.Size(316, 24)
        Me.lblTusanEkikin1.TabIndex = 1674
        Me.lblTusanEkikin1.Text = "通算対象欠損金額の損金算入額又は"

    End Sub

End Class
