Option Strict Off
Option Explicit On

Partial Public Class frmHtsC06Sono2_Old
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.Location = New System.Drawing.Point(569, 94)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 28)
        Me.JalnorexLine21.TabIndex = 1655
        Me.JalnorexLine21.TabStop = False
        '
        'lblHeadHojinZei
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblHeadHojinZei.Appearance = appearance1
        Me.lblHeadHojinZei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinZei.Location = New System.Drawing.Point(418, 97)
        Me.lblHeadHojinZei.Name = "lblHeadHojinZei"
        Me.lblHeadHojinZei.Size = New System.Drawing.Size(48, 23)
        Me.lblHeadHojinZei.TabIndex = 1659
        Me.lblHeadHojinZei.Text = "法人税の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　平成"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(416, 74)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine27.TabIndex = 1660
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(48, 122)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine31.TabIndex = 1669
        Me.JalnorexLine31.TabStop = False
        '
        'lblHeadShumoku
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblHeadShumoku.Appearance = appearance2
        Me.lblHeadShumoku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadShumoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadShumoku.Location = New System.Drawing.Point(508, 126)
        Me.lblHeadShumoku.Name = "lblHeadShumoku"
        Me.lblHeadShumoku.Size = New System.Drawing.Size(56, 20)
        Me.lblHeadShumoku.TabIndex = 1670
        Me.lblHeadShumoku.Text = "事業種目"
        '
        'txtHeadShumoku
        '
        Me.txtHeadShumoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadShumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadShumoku.HighlightText = True
        Me.txtHeadShumoku.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadShumoku.Location = New System.Drawing.Point(568, 126)
        Me.txtHeadShumoku.MaxLength = 34
        Me.txtHeadShumoku.Name = "txtHeadShumoku"
        Me.txtHeadShumoku.ReadOnly = True
        Me.txtHeadShumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadShumoku.Size = New System.Drawing.Size(252, 20)
        Me.txtHeadShumoku.TabIndex = 17
        Me.txtHeadShumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine32.Location = New System.Drawing.Point(500, 122)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(1, 203)
        Me.JalnorexLine32.TabIndex = 1672
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(0, 271)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(500, 1)
        Me.JalnorexLine35.TabIndex = 1680
        Me.JalnorexLine35.TabStop = False
        '
        'txtHeadHojinFuri
        '
        Me.txtHeadHojinFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadHojinFuri.Format = "H"
        Me.txtHeadHojinFuri.HighlightText = True
        Me.txtHeadHojinFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadHojinFuri.Location = New System.Drawing.Point(52, 220)
        Me.txtHeadHojinFuri.MaxLength = 40
        Me.txtHeadHojinFuri.Name = "txtHeadHojinFuri"
        Me.txtHeadHojinFuri.ReadOnly = True
        Me.txtHeadHojinFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadHojinFuri.Size = New System.Drawing.Size(288, 20)
        Me.txtHeadHojinFuri.TabIndex = 11
        Me.txtHeadHojinFuri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblHeadHonjiName
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblHeadHonjiName.Appearance = appearance3
        Me.lblHeadHonjiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHonjiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHonjiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHonjiName.Location = New System.Drawing.Point(4, 240)
        Me.lblHeadHonjiName.Name = "lblHeadHonjiName"
        Me.lblHeadHonjiName.Size = New System.Drawing.Size(44, 24)
        Me.lblHeadHonjiName.TabIndex = 1687
        Me.lblHeadHonjiName.Text = "法人名"
        '
        'lblHeadHojinFuri
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblHeadHojinFuri.Appearance = appearance4
        Me.lblHeadHojinFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadHojinFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadHojinFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadHojinFuri.Location = New System.Drawing.Point(4, 222)
        Me.lblHeadHojinFuri.Name = "lblHeadHojinFuri"
        Me.lblHeadHojinFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadHojinFuri.TabIndex = 1688
        Me.lblHeadHojinFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'lblHeadDaiFuri
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblHeadDaiFuri.Appearance = appearance5
        Me.lblHeadDaiFuri.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiFuri.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiFuri.Location = New System.Drawing.Point(4, 277)
        Me.lblHeadDaiFuri.Name = "lblHeadDaiFuri"
        Me.lblHeadDaiFuri.Size = New System.Drawing.Size(44, 18)
        Me.lblHeadDaiFuri.TabIndex = 1691
        Me.lblHeadDaiFuri.Text = "(ﾌﾘｶﾞﾅ)"
        '
        'txtHeadDaiFuri
        '
        Me.txtHeadDaiFuri.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiFuri.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiFuri.Format = "H"
        Me.txtHeadDaiFuri.HighlightText = True
        Me.txtHeadDaiFuri.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHeadDaiFuri.Location = New System.Drawing.Point(52, 276)
        Me.txtHeadDaiFuri.MaxLength = 30
        Me.txtHeadDaiFuri.Name = "txtHeadDaiFuri"
        Me.txtHeadDaiFuri.ReadOnly = True
        Me.txtHeadDaiFuri.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadDaiFuri.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiFuri.TabIndex = 13
        Me.txtHeadDaiFuri.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblHeadDaiName
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblHeadDaiName.Appearance = appearance6
        Me.lblHeadDaiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHeadDaiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHeadDaiName.Location = New System.Drawing.Point(4, 295)
        Me.lblHeadDaiName.Name = "lblHeadDaiName"
        Me.lblHeadDaiName.Size = New System.Drawing.Size(44, 26)
        Me.lblHeadDaiName.TabIndex = 1693
        Me.lblHeadDaiName.Text = "代表者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "氏　名"
        '
        'txtHeadDaiName
        '
        Me.txtHeadDaiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadDaiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadDaiName.HighlightText = True
        Me.txtHeadDaiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadDaiName.Location = New System.Drawing.Point(52, 300)
        Me.txtHeadDaiName.MaxLength = 30
        Me.txtHeadDaiName.Name = "txtHeadDaiName"
        Me.txtHeadDaiName.ReadOnly = True
        Me.txtHeadDaiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadDaiName.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadDaiName.TabIndex = 14
        Me.txtHeadDaiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine6.Location = New System.Drawing.Point(242, 271)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(66, 55)
        Me.JalnorexLine6.TabIndex = 1696
        Me.JalnorexLine6.TabStop = False
        '
        'txtHeadKeiriName
        '
        Me.txtHeadKeiriName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHeadKeiriName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHeadKeiriName.HighlightText = True
        Me.txtHeadKeiriName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHeadKeiriName.Location = New System.Drawing.Point(311, 300)
        Me.txtHeadKeiriName.MaxLength = 30
        Me.txtHeadKeiriName.Name = "txtHeadKeiriName"
        Me.txtHeadKeiriName.ReadOnly = True
        Me.txtHeadKeiriName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHeadKeiriName.Size = New System.Drawing.Size(186, 20)
        Me.txtHeadKeiriName.TabIndex = 16
        Me.txtHeadKeiriName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'txtJigyoNendoFr
        '
        Me.txtJigyoNendoFr.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFr.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoFr.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoFr.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoFr.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoFr.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoFr.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoFr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoFr.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoFr.Location = New System.Drawing.Point(72, 339)
        Me.txtJigyoNendoFr.Name = "txtJigyoNendoFr"
        Me.txtJigyoNendoFr.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoFr.ReadOnly = True
        Me.txtJigyoNendoFr.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoNendoFr.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoFr.TabIndex = 19
        Me.txtJigyoNendoFr.TabStop = False
        Me.txtJigyoNendoFr.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoNendoFr.Value = Nothing
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTo.DropDownCalendar.FocusDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtJigyoNendoTo.DropDownCalendar.SelectedDate = New GrapeCity.Win.Input.DateTimeEx(New Date(2016, 7, 15, 0, 0, 0, 0))
        Me.txtJigyoNendoTo.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtJigyoNendoTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(224, 339)
        Me.txtJigyoNendoTo.Name = "txtJigyoNendoTo"
        Me.txtJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtJigyoNendoTo.ReadOnly = True
        Me.txtJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoNendoTo.Size = New System.Drawing.Size(120, 20)
        Me.txtJigyoNendoTo.TabIndex = 20
        Me.txtJigyoNendoTo.TabStop = False
        Me.txtJigyoNendoTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoNendoTo.Value = Nothing
        '
        'lblShinkoku
        '
        appearance7.TextHAlignAsString = "Center"
        appearance7.TextVAlignAsString = "Middle"
        Me.lblShinkoku.Appearance = appearance7
        Me.lblShinkoku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShinkoku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkoku.Location = New System.Drawing.Point(648, 337)
        Me.lblShinkoku.Name = "lblShinkoku"
        Me.lblShinkoku.Size = New System.Drawing.Size(56, 26)
        Me.lblShinkoku.TabIndex = 1701
        Me.lblShinkoku.Text = "申告書"
        '
        'txtShinkoku
        '
        Me.txtShinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShinkoku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShinkoku.Location = New System.Drawing.Point(584, 339)
        Me.txtShinkoku.MaxLength = 8
        Me.txtShinkoku.Name = "txtShinkoku"
        Me.txtShinkoku.ReadOnly = True
        Me.txtShinkoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShinkoku.Size = New System.Drawing.Size(64, 20)
        Me.txtShinkoku.TabIndex = 21
        Me.txtShinkoku.TabStop = False
        Me.txtShinkoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'lblJigyoZei
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblJigyoZei.Appearance = appearance8
        Me.lblJigyoZei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZei.Location = New System.Drawing.Point(482, 329)
        Me.lblJigyoZei.Name = "lblJigyoZei"
        Me.lblJigyoZei.Size = New System.Drawing.Size(82, 45)
        Me.lblJigyoZei.TabIndex = 1704
        Me.lblJigyoZei.Text = "道 府 県 民 税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "事  　業　  税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "特別法人事業税"
        '
        'lblJigyoNendo
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo.Appearance = appearance9
        Me.lblJigyoNendo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblJigyoNendo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblJigyoNendo.JustifyFull = True
        Me.lblJigyoNendo.Location = New System.Drawing.Point(387, 337)
        Me.lblJigyoNendo.Name = "lblJigyoNendo"
        Me.lblJigyoNendo.Size = New System.Drawing.Size(80, 26)
        Me.lblJigyoNendo.TabIndex = 1705
        Me.lblJigyoNendo.Text = "事業年度分"
        '
        'lblConj2
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblConj2.Appearance = appearance10
        Me.lblConj2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj2.Location = New System.Drawing.Point(566, 337)
        Me.lblConj2.Name = "lblConj2"
        Me.lblConj2.Size = New System.Drawing.Size(12, 26)
        Me.lblConj2.TabIndex = 1706
        Me.lblConj2.Text = "の"
        '
        'lblConj1
        '
        appearance11.TextHAlignAsString = "Center"
        appearance11.TextVAlignAsString = "Middle"
        Me.lblConj1.Appearance = appearance11
        Me.lblConj1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblConj1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblConj1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblConj1.Location = New System.Drawing.Point(468, 337)
        Me.lblConj1.Name = "lblConj1"
        Me.lblConj1.Size = New System.Drawing.Size(12, 26)
        Me.lblConj1.TabIndex = 1707
        Me.lblConj1.Text = "の"
        '
        'lblTo
        '
        appearance12.TextHAlignAsString = "Center"
        appearance12.TextVAlignAsString = "Middle"
        Me.lblTo.Appearance = appearance12
        Me.lblTo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTo.Location = New System.Drawing.Point(344, 337)
        Me.lblTo.Name = "lblTo"
        Me.lblTo.Size = New System.Drawing.Size(44, 26)
        Me.lblTo.TabIndex = 1708
        Me.lblTo.Text = "までの"
        '
        'lblFrom
        '
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblFrom.Appearance = appearance13
        Me.lblFrom.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblFrom.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFrom.Location = New System.Drawing.Point(192, 337)
        Me.lblFrom.Name = "lblFrom"
        Me.lblFrom.Size = New System.Drawing.Size(32, 26)
        Me.lblFrom.TabIndex = 1709
        Me.lblFrom.Text = "から"
        '
        'txtD1Shotokuwari400UnderKazeiGaku
        '
        Me.txtD1Shotokuwari400UnderKazeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderKazeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderKazeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtD1Shotokuwari400UnderKazeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari400UnderKazeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderKazeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari400UnderKazeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderKazeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderKazeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari400UnderKazeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderKazeiGaku.Location = New System.Drawing.Point(187, 439)
        Me.txtD1Shotokuwari400UnderKazeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari400UnderKazeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari400UnderKazeiGaku.Name = "txtD1Shotokuwari400UnderKazeiGaku"
        Me.txtD1Shotokuwari400UnderKazeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari400UnderKazeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari400UnderKazeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari400UnderKazeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderKazeiGaku.TabIndex = 62
        Me.txtD1Shotokuwari400UnderKazeiGaku.TabStop = False
        Me.txtD1Shotokuwari400UnderKazeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD1Shotokuwari400UnderKazeiGaku.Value = Nothing
        '
        'txtD1Shotokuwari400UnderZeiGaku
        '
        Me.txtD1Shotokuwari400UnderZeiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetToNull
        Me.txtD1Shotokuwari400UnderZeiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1Shotokuwari400UnderZeiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1Shotokuwari400UnderZeiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1Shotokuwari400UnderZeiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1Shotokuwari400UnderZeiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtD1Shotokuwari400UnderZeiGaku.Location = New System.Drawing.Point(392, 439)
        Me.txtD1Shotokuwari400UnderZeiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1Shotokuwari400UnderZeiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1Shotokuwari400UnderZeiGaku.Name = "txtD1Shotokuwari400UnderZeiGaku"
        Me.txtD1Shotokuwari400UnderZeiGaku.ReadOnly = True
        Me.txtD1Shotokuwari400UnderZeiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtD1Shotokuwari400UnderZeiGaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1Shotokuwari400UnderZeiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtD1Shotokuwari400UnderZeiGaku.TabIndex = 64
        Me.txtD1Shotokuwari400UnderZeiGaku.TabStop = False
        Me.txtD1Shotokuwari400UnderZeiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtD1Shotokuwari400UnderZeiGaku.Value = Nothing
        '
        'lblTekiyo
        '
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = appearance14
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTekiyo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyo.JustifyFull = True
        Me.lblTekiyo.Location = New System.Drawing.Point(3, 379)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(176, 20)
        Me.lblTekiyo.TabIndex = 1717
        Me.lblTekiyo.Text = "　　摘要　　"
        '
        'lblKazeiHyojun
        '
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = appearance15
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojun.JustifyFull = True
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(186, 379)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(116, 20)
        Me.lblKazeiHyojun.TabIndex = 1718
        Me.lblKazeiHyojun.Text = "　課税標準　"
        '
        'lblZeiritsu
        '
        appearance16.TextHAlignAsString = "Center"
        appearance16.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = appearance16
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiritsu.Location = New System.Drawing.Point(302, 379)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(84, 20)
        Me.lblZeiritsu.TabIndex = 1719
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'lblZeigaku
        '
        appearance17.TextHAlignAsString = "Center"
        appearance17.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = appearance17
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigaku.JustifyFull = True
        Me.lblZeigaku.Location = New System.Drawing.Point(388, 379)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(116, 20)
        Me.lblZeigaku.TabIndex = 1720
        Me.lblZeigaku.Text = "　税額　"
        '
        'lblPct28
        '
        appearance18.TextHAlignAsString = "Center"
        appearance18.TextVAlignAsString = "Middle"
        Me.lblPct28.Appearance = appearance18
        Me.lblPct28.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblPct28.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblPct28.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPct28.Location = New System.Drawing.Point(359, 440)
        Me.lblPct28.Name = "lblPct28"
        Me.lblPct28.Size = New System.Drawing.Size(28, 18)
        Me.lblPct28.TabIndex = 1722
        Me.lblPct28.Text = "/100"
        '
        'lblKazeiStandard
        '
        appearance19.TextVAlignAsString = "Middle"
        Me.lblKazeiStandard.Appearance = appearance19
        Me.lblKazeiStandard.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKazeiStandard.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    End Sub
#End Region

End Class
