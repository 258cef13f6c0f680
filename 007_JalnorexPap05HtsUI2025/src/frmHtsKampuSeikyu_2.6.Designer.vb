Partial Public Class frmHtsKampuSeikyu_2
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance161 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance163 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance164 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance165 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance166 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance167 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance168 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance169 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance170 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance171 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance172 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance173 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance174 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance175 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance176 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance177 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance178 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance179 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance180 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance181 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.JalnorexLine29.TabStop = False
        '
        'lblKoban3
        '
        Appearance161.TextHAlignAsString = "Center"
        Appearance161.TextVAlignAsString = "Middle"
        Me.lblKoban3.Appearance = Appearance161
        Me.lblKoban3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban3.Location = New System.Drawing.Point(368, 533)
        Me.lblKoban3.Name = "lblKoban3"
        Me.lblKoban3.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban3.TabIndex = 0
        Me.lblKoban3.Text = "3"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(64, 552)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'lblShotoku1
        '
        Appearance162.TextVAlignAsString = "Middle"
        Me.lblShotoku1.Appearance = Appearance162
        Me.lblShotoku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku1.Location = New System.Drawing.Point(8, 536)
        Me.lblShotoku1.Name = "lblShotoku1"
        Me.lblShotoku1.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku1.TabIndex = 0
        Me.lblShotoku1.Text = "還付所得"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine27.Location = New System.Drawing.Point(2, 600)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        '
        'lblKesson1
        '
        Appearance163.TextVAlignAsString = "Middle"
        Me.lblKesson1.Appearance = Appearance163
        Me.lblKesson1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson1.Location = New System.Drawing.Point(8, 483)
        Me.lblKesson1.Name = "lblKesson1"
        Me.lblKesson1.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson1.TabIndex = 0
        Me.lblKesson1.Text = "欠損事業"
        '
        'lblKoban2
        '
        Appearance164.TextHAlignAsString = "Center"
        Appearance164.TextVAlignAsString = "Middle"
        Me.lblKoban2.Appearance = Appearance164
        Me.lblKoban2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban2.Location = New System.Drawing.Point(368, 508)
        Me.lblKoban2.Name = "lblKoban2"
        Me.lblKoban2.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban2.TabIndex = 0
        Me.lblKoban2.Text = "2"
        '
        'lblKoban1
        '
        Appearance165.TextHAlignAsString = "Center"
        Appearance165.TextVAlignAsString = "Middle"
        Me.lblKoban1.Appearance = Appearance165
        Me.lblKoban1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban1.Location = New System.Drawing.Point(368, 485)
        Me.lblKoban1.Name = "lblKoban1"
        Me.lblKoban1.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban1.TabIndex = 0
        Me.lblKoban1.Text = "1"
        '
        'lblKurimodoshiKessonKingaku
        '
        Appearance166.TextHAlignAsString = "Center"
        Appearance166.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiKessonKingaku.Appearance = Appearance166
        Me.lblKurimodoshiKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiKessonKingaku.JustifyFull = True
        Me.lblKurimodoshiKessonKingaku.Location = New System.Drawing.Point(67, 509)
        Me.lblKurimodoshiKessonKingaku.Name = "lblKurimodoshiKessonKingaku"
        Me.lblKurimodoshiKessonKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKurimodoshiKessonKingaku.TabIndex = 0
        Me.lblKurimodoshiKessonKingaku.Text = "同上のうち還付所得事業年度に繰り戻す欠損金額"
        '
        'lblKessonKingaku
        '
        Appearance167.TextHAlignAsString = "Center"
        Appearance167.TextVAlignAsString = "Middle"
        Me.lblKessonKingaku.Appearance = Appearance167
        Me.lblKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonKingaku.JustifyFull = True
        Me.lblKessonKingaku.Location = New System.Drawing.Point(67, 485)
        Me.lblKessonKingaku.Name = "lblKessonKingaku"
        Me.lblKessonKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKessonKingaku.TabIndex = 0
        Me.lblKessonKingaku.Text = "欠損金額"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 528)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(360, 480)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 371)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(64, 480)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 348)
        Me.JalnorexLine24.TabIndex = 0
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(64, 504)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        '
        'lblKingaku
        '
        Appearance168.TextHAlignAsString = "Center"
        Appearance168.TextVAlignAsString = "Middle"
        Me.lblKingaku.Appearance = Appearance168
        Me.lblKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku.JustifyFull = True
        Me.lblKingaku.Location = New System.Drawing.Point(640, 453)
        Me.lblKingaku.Name = "lblKingaku"
        Me.lblKingaku.Size = New System.Drawing.Size(128, 25)
        Me.lblKingaku.TabIndex = 0
        Me.lblKingaku.Text = "※金  額"
        '
        'lblSeikyuGaku
        '
        Appearance169.TextHAlignAsString = "Center"
        Appearance169.TextVAlignAsString = "Middle"
        Me.lblSeikyuGaku.Appearance = Appearance169
        Me.lblSeikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeikyuGaku.JustifyFull = True
        Me.lblSeikyuGaku.Location = New System.Drawing.Point(424, 453)
        Me.lblSeikyuGaku.Name = "lblSeikyuGaku"
        Me.lblSeikyuGaku.Size = New System.Drawing.Size(160, 25)
        Me.lblSeikyuGaku.TabIndex = 0
        Me.lblSeikyuGaku.Text = "請求金額"
        '
        'lblKubun
        '
        Appearance170.TextHAlignAsString = "Center"
        Appearance170.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = Appearance170
        Me.lblKubun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.Location = New System.Drawing.Point(88, 453)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(208, 25)
        Me.lblKubun.TabIndex = 0
        Me.lblKubun.Text = "区分"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(608, 448)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 430)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(2, 480)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'txtKampuJigyoNendoTo
        '
        Me.txtKampuJigyoNendoTo.ButtonWidth = 10
        Me.txtKampuJigyoNendoTo.Day = 0
        Me.txtKampuJigyoNendoTo.DefaultValue = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoTo.Era = "令和"
        Me.txtKampuJigyoNendoTo.EraNumber = 5
        Me.txtKampuJigyoNendoTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoTo.EraSetting = True
        Me.txtKampuJigyoNendoTo.Location = New System.Drawing.Point(640, 421)
        Me.txtKampuJigyoNendoTo.Month = 0
        Me.txtKampuJigyoNendoTo.Name = "txtKampuJigyoNendoTo"
        Me.txtKampuJigyoNendoTo.Size = New System.Drawing.Size(112, 23)
        Me.txtKampuJigyoNendoTo.TabIndex = 15
        Me.txtKampuJigyoNendoTo.Value = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoTo.Year = 0
        '
        'txtKampuJigyoNendoFrom
        '
        Me.txtKampuJigyoNendoFrom.ButtonWidth = 10
        Me.txtKampuJigyoNendoFrom.Day = 0
        Me.txtKampuJigyoNendoFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoFrom.Era = "令和"
        Me.txtKampuJigyoNendoFrom.EraNumber = 5
        Me.txtKampuJigyoNendoFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoFrom.EraSetting = True
        Me.txtKampuJigyoNendoFrom.Location = New System.Drawing.Point(640, 395)
        Me.txtKampuJigyoNendoFrom.Month = 0
        Me.txtKampuJigyoNendoFrom.Name = "txtKampuJigyoNendoFrom"
        Me.txtKampuJigyoNendoFrom.Size = New System.Drawing.Size(112, 23)
        Me.txtKampuJigyoNendoFrom.TabIndex = 14
        Me.txtKampuJigyoNendoFrom.Value = New Date(CType(0, Long))
        Me.txtKampuJigyoNendoFrom.Year = 0
        '
        'lblKampuJigyoNendoTo
        '
        Appearance171.TextHAlignAsString = "Center"
        Appearance171.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoTo.Appearance = Appearance171
        Me.lblKampuJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoTo.Location = New System.Drawing.Point(608, 424)
        Me.lblKampuJigyoNendoTo.Name = "lblKampuJigyoNendoTo"
        Me.lblKampuJigyoNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoTo.TabIndex = 0
        Me.lblKampuJigyoNendoTo.Text = "至"
        '
        'lblKampuJigyoNendoFrom
        '
        Appearance172.TextHAlignAsString = "Center"
        Appearance172.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendoFrom.Appearance = Appearance172
        Me.lblKampuJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendoFrom.Location = New System.Drawing.Point(608, 399)
        Me.lblKampuJigyoNendoFrom.Name = "lblKampuJigyoNendoFrom"
        Me.lblKampuJigyoNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblKampuJigyoNendoFrom.TabIndex = 0
        Me.lblKampuJigyoNendoFrom.Text = "自"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(568, 392)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 55)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'lblKampuJigyoNendo
        '
        Appearance173.TextHAlignAsString = "Center"
        Appearance173.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendo.Appearance = Appearance173
        Me.lblKampuJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendo.JustifyFull = True
        Me.lblKampuJigyoNendo.Location = New System.Drawing.Point(408, 412)
        Me.lblKampuJigyoNendo.Name = "lblKampuJigyoNendo"
        Me.lblKampuJigyoNendo.Size = New System.Drawing.Size(145, 16)
        Me.lblKampuJigyoNendo.TabIndex = 0
        Me.lblKampuJigyoNendo.Text = "還付所得事業年度"
        '
        'txtKessonJigyoNendoTo
        '
        Me.txtKessonJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKessonJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJigyoNendoTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2018, 9, 26, 0, 0, 0, 0))
        Me.txtKessonJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKessonJigyoNendoTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2018, 9, 26, 0, 0, 0, 0))
        Me.txtKessonJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKessonJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtKessonJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKessonJigyoNendoTo.Location = New System.Drawing.Point(256, 422)
        Me.txtKessonJigyoNendoTo.Name = "txtKessonJigyoNendoTo"
        Me.txtKessonJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKessonJigyoNendoTo.ReadOnly = True
        Me.txtKessonJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonJigyoNendoTo.Size = New System.Drawing.Size(112, 21)
        Me.txtKessonJigyoNendoTo.TabIndex = 0
        Me.txtKessonJigyoNendoTo.TabStop = False
        Me.txtKessonJigyoNendoTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKessonJigyoNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonJigyoNendoTo.Value = Nothing
        '
        'txtKessonJigyoNendoFrom
        '
        Me.txtKessonJigyoNendoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonJigyoNendoFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("gg e年M月d日", "", "")
        Me.txtKessonJigyoNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), True, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2018, 9, 26, 0, 0, 0, 0))
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2018, 9, 26, 0, 0, 0, 0))
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtKessonJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJigyoNendoFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKessonJigyoNendoFrom.Location = New System.Drawing.Point(256, 398)
        Me.txtKessonJigyoNendoFrom.Name = "txtKessonJigyoNendoFrom"
        Me.txtKessonJigyoNendoFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKessonJigyoNendoFrom.ReadOnly = True
        Me.txtKessonJigyoNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonJigyoNendoFrom.Size = New System.Drawing.Size(112, 21)
        Me.txtKessonJigyoNendoFrom.TabIndex = 0
        Me.txtKessonJigyoNendoFrom.TabStop = False
        Me.txtKessonJigyoNendoFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKessonJigyoNendoFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonJigyoNendoFrom.Value = Nothing
        '
        'lblKessonJigyoNendoTo
        '
        Appearance174.TextHAlignAsString = "Center"
        Appearance174.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendoTo.Appearance = Appearance174
        Me.lblKessonJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendoTo.Location = New System.Drawing.Point(216, 424)
        Me.lblKessonJigyoNendoTo.Name = "lblKessonJigyoNendoTo"
        Me.lblKessonJigyoNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblKessonJigyoNendoTo.TabIndex = 0
        Me.lblKessonJigyoNendoTo.Text = "至"
        '
        'lblKessonJigyoNendoFrom
        '
        Appearance175.TextHAlignAsString = "Center"
        Appearance175.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendoFrom.Appearance = Appearance175
        Me.lblKessonJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendoFrom.Location = New System.Drawing.Point(216, 400)
        Me.lblKessonJigyoNendoFrom.Name = "lblKessonJigyoNendoFrom"
        Me.lblKessonJigyoNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblKessonJigyoNendoFrom.TabIndex = 0
        Me.lblKessonJigyoNendoFrom.Text = "自"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(392, 392)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 486)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 392)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine17.Location = New System.Drawing.Point(2, 447)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'lblKessonJigyoNendo
        '
        Appearance176.TextHAlignAsString = "Center"
        Appearance176.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendo.Appearance = Appearance176
        Me.lblKessonJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendo.JustifyFull = True
        Me.lblKessonJigyoNendo.Location = New System.Drawing.Point(16, 412)
        Me.lblKessonJigyoNendo.Name = "lblKessonJigyoNendo"
        Me.lblKessonJigyoNendo.Size = New System.Drawing.Size(152, 16)
        Me.lblKessonJigyoNendo.TabIndex = 0
        Me.lblKessonJigyoNendo.Text = "欠損事業年度"
        '
        'lblKi
        '
        Appearance177.TextHAlignAsString = "Center"
        Appearance177.TextVAlignAsString = "Middle"
        Me.lblKi.Appearance = Appearance177
        Me.lblKi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKi.Location = New System.Drawing.Point(8, 368)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(792, 16)
        Me.lblKi.TabIndex = 0
        Me.lblKi.Text = "記"
        '
        'lblZeiho
        '
        Appearance178.TextHAlignAsString = "Left"
        Appearance178.TextVAlignAsString = "Middle"
        Me.lblZeiho.Appearance = Appearance178
        Me.lblZeiho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiho.Location = New System.Drawing.Point(136, 344)
        Me.lblZeiho.Name = "lblZeiho"
        Me.lblZeiho.Size = New System.Drawing.Size(560, 23)
        Me.lblZeiho.TabIndex = 0
        Me.lblZeiho.Text = "法人税法第80条の規定に基づき下記のとおり欠損金の繰戻しによる法人税額の還付を請求します。"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(2, 392)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'txtJigyoShumokuName
        '
        Me.txtJigyoShumokuName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtJigyoShumokuName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShumokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoShumokuName.Location = New System.Drawing.Point(504, 311)
        Me.txtJigyoShumokuName.MaxLength = 32
        Me.txtJigyoShumokuName.Name = "txtJigyoShumokuName"
        Me.txtJigyoShumokuName.ReadOnly = True
        Me.txtJigyoShumokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoShumokuName.Size = New System.Drawing.Size(264, 20)
        Me.txtJigyoShumokuName.TabIndex = 13
        Me.txtJigyoShumokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoShumokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine15.Location = New System.Drawing.Point(336, 304)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'txtDaihyoshaAddress2
        '
        Me.txtDaihyoshaAddress2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDaihyoshaAddress2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress2.Location = New System.Drawing.Point(472, 280)
        Me.txtDaihyoshaAddress2.MaxLength = 40
        Me.txtDaihyoshaAddress2.Name = "txtDaihyoshaAddress2"
        Me.txtDaihyoshaAddress2.ReadOnly = True
        Me.txtDaihyoshaAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDaihyoshaAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress2.TabIndex = 12
        Me.txtDaihyoshaAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaAddress1
        '
        Me.txtDaihyoshaAddress1.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDaihyoshaAddress1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress1.Location = New System.Drawing.Point(472, 261)
        Me.txtDaihyoshaAddress1.MaxLength = 40
        Me.txtDaihyoshaAddress1.Name = "txtDaihyoshaAddress1"
        Me.txtDaihyoshaAddress1.ReadOnly = True
        Me.txtDaihyoshaAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDaihyoshaAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress1.TabIndex = 11
        Me.txtDaihyoshaAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaZip
        '
        Me.txtDaihyoshaZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDaihyoshaZip.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtDaihyoshaZip.Location = New System.Drawing.Point(490, 238)
        Me.txtDaihyoshaZip.Name = "txtDaihyoshaZip"
        Me.txtDaihyoshaZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDaihyoshaZip.ReadOnly = True
        Me.txtDaihyoshaZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDaihyoshaZip.Size = New System.Drawing.Size(72, 20)
        Me.txtDaihyoshaZip.TabIndex = 10
        Me.txtDaihyoshaZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtDaihyoshaZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDaihyoshaZip.Value = ""
        '
        'lblDaihyoshaZip
        '
        Appearance179.TextHAlignAsString = "Center"
        Appearance179.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaZip.Appearance = Appearance179
        Me.lblDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaZip.Location = New System.Drawing.Point(472, 240)
        Me.lblDaihyoshaZip.Name = "lblDaihyoshaZip"
        Me.lblDaihyoshaZip.Size = New System.Drawing.Size(16, 16)
        Me.lblDaihyoshaZip.TabIndex = 0
        Me.lblDaihyoshaZip.Text = "〒"
        '
        'lblDaihyoshaAddress
        '
        Appearance180.TextHAlignAsString = "Left"
        Appearance180.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaAddress.Appearance = Appearance180
        Me.lblDaihyoshaAddress.JustifyFull = True
        Me.lblDaihyoshaAddress.Location = New System.Drawing.Point(340, 233)
        Me.lblDaihyoshaAddress.Name = "lblDaihyoshaAddress"
        Me.lblDaihyoshaAddress.Size = New System.Drawing.Size(120, 70)
        Me.lblDaihyoshaAddress.TabIndex = 0
        Me.lblDaihyoshaAddress.Text = "代表者住所"
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(472, 206)
        Me.txtDaihyoshaName.MaxLength = 36
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaName.TabIndex = 9
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaFurigana
        '
        Me.txtDaihyoshaFurigana.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtDaihyoshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFurigana.Location = New System.Drawing.Point(472, 182)
        Me.txtDaihyoshaFurigana.MaxLength = 36
        Me.txtDaihyoshaFurigana.Name = "txtDaihyoshaFurigana"
        Me.txtDaihyoshaFurigana.ReadOnly = True
        Me.txtDaihyoshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtDaihyoshaFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaFurigana.TabIndex = 8
        Me.txtDaihyoshaFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblDaihyoshaName
        '
        Appearance181.TextHAlignAsString = "Left"
        Appearance181.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName.Appearance = Appearance181
        Me.lblDaihyoshaName.JustifyFull = True
        Me.lblDaihyoshaName.Location = New System.Drawing.Point(341, 208)
        Me.lblDaihyoshaName.Name = "lblDaihyoshaName"
        Me.lblDaihyoshaName.Size = New System.Drawing.Size(119, 16)
        Me.lblDaihyoshaName.TabIndex = 0
        Me.lblDaihyoshaName.Text = "代表者氏名"
        '
        'lblDaihyoshaFrigana
        '
        Me.lblDaihyoshaFrigana.JustifyFull = True
        Me.lblDaihyoshaFrigana.Location = New System.Drawing.Point(340, 184)
        Me.lblDaihyoshaFrigana.Name = "lblDaihyoshaFrigana"
        Me.lblDaihyoshaFrigana.Size = New System.Drawing.Size(120, 16)
        Me.lblDaihyoshaFrigana.TabIndex = 0
        Me.lblDaihyoshaFrigana.Text = " （フリガナ） "
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
    End Sub

End Class
