Partial Public Class frmHtsKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        '********************************************************************************
        '* Microsoft .NET での Windows フォーム デザイナのサポートに必要です。
        '* 
        '* InitializeComponentPart5() と InitializeComponentPart{N-1}() と 
        '* InitializeComponentPart{N-2}()・・・と InitializeComponent() を
        '* 変更する場合は、Windows フォーム デザイナでほかのコードをサポート
        '* するために、一緒に変更する必要があります。
        '********************************************************************************

        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsKampuSeikyu))
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'txtKessonJigyoNendoTo
        '
        Me.txtKessonJigyoNendoTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKessonJigyoNendoTo.Location = New System.Drawing.Point(256, 390)
        Me.txtKessonJigyoNendoTo.Name = "txtKessonJigyoNendoTo"
        Me.txtKessonJigyoNendoTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKessonJigyoNendoTo.ReadOnly = True
        Me.txtKessonJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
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
        Me.txtKessonJigyoNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.Size = New System.Drawing.Size(158, 165)
        Me.txtKessonJigyoNendoFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtKessonJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonJigyoNendoFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtKessonJigyoNendoFrom.Location = New System.Drawing.Point(256, 366)
        Me.txtKessonJigyoNendoFrom.Name = "txtKessonJigyoNendoFrom"
        Me.txtKessonJigyoNendoFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtKessonJigyoNendoFrom.ReadOnly = True
        Me.txtKessonJigyoNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKessonJigyoNendoFrom.Size = New System.Drawing.Size(112, 21)
        Me.txtKessonJigyoNendoFrom.TabIndex = 0
        Me.txtKessonJigyoNendoFrom.TabStop = False
        Me.txtKessonJigyoNendoFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKessonJigyoNendoFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonJigyoNendoFrom.Value = Nothing
        '
        'lblKessonJigyoNendoTo
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendoTo.Appearance = Appearance1
        Me.lblKessonJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendoTo.Location = New System.Drawing.Point(216, 392)
        Me.lblKessonJigyoNendoTo.Name = "lblKessonJigyoNendoTo"
        Me.lblKessonJigyoNendoTo.Size = New System.Drawing.Size(16, 16)
        Me.lblKessonJigyoNendoTo.TabIndex = 0
        Me.lblKessonJigyoNendoTo.Text = "至"
        '
        'lblKessonJigyoNendoFrom
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendoFrom.Appearance = Appearance2
        Me.lblKessonJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendoFrom.Location = New System.Drawing.Point(216, 368)
        Me.lblKessonJigyoNendoFrom.Name = "lblKessonJigyoNendoFrom"
        Me.lblKessonJigyoNendoFrom.Size = New System.Drawing.Size(16, 16)
        Me.lblKessonJigyoNendoFrom.TabIndex = 0
        Me.lblKessonJigyoNendoFrom.Text = "自"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(392, 360)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 472)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(184, 360)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(2, 415)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'lblKessonJigyoNendo
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKessonJigyoNendo.Appearance = Appearance3
        Me.lblKessonJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKessonJigyoNendo.JustifyFull = True
        Me.lblKessonJigyoNendo.Location = New System.Drawing.Point(16, 380)
        Me.lblKessonJigyoNendo.Name = "lblKessonJigyoNendo"
        Me.lblKessonJigyoNendo.Size = New System.Drawing.Size(152, 16)
        Me.lblKessonJigyoNendo.TabIndex = 0
        Me.lblKessonJigyoNendo.Text = "欠損事業年度"
        '
        'lblKi
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKi.Appearance = Appearance4
        Me.lblKi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKi.Location = New System.Drawing.Point(8, 336)
        Me.lblKi.Name = "lblKi"
        Me.lblKi.Size = New System.Drawing.Size(792, 16)
        Me.lblKi.TabIndex = 0
        Me.lblKi.Text = "記"
        '
        'lblZeiho
        '
        Appearance5.TextHAlignAsString = "Left"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblZeiho.Appearance = Appearance5
        Me.lblZeiho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeiho.Location = New System.Drawing.Point(136, 312)
        Me.lblZeiho.Name = "lblZeiho"
        Me.lblZeiho.Size = New System.Drawing.Size(560, 23)
        Me.lblZeiho.TabIndex = 0
        Me.lblZeiho.Text = "法人税法第80条の規定に基づき下記のとおり欠損金の繰戻しによる法人税額の還付を請求します。"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(2, 360)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'txtJigyoShumokuName
        '
        Me.txtJigyoShumokuName.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtJigyoShumokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShumokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoShumokuName.Location = New System.Drawing.Point(504, 279)
        Me.txtJigyoShumokuName.MaxLength = 32
        Me.txtJigyoShumokuName.Name = "txtJigyoShumokuName"
        Me.txtJigyoShumokuName.ReadOnly = True
        Me.txtJigyoShumokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShumokuName.Size = New System.Drawing.Size(264, 20)
        Me.txtJigyoShumokuName.TabIndex = 13
        Me.txtJigyoShumokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoShumokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblJigyoShumokuName
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblJigyoShumokuName.Appearance = Appearance6
        Me.lblJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShumokuName.JustifyFull = True
        Me.lblJigyoShumokuName.Location = New System.Drawing.Point(340, 277)
        Me.lblJigyoShumokuName.Name = "lblJigyoShumokuName"
        Me.lblJigyoShumokuName.Size = New System.Drawing.Size(120, 24)
        Me.lblJigyoShumokuName.TabIndex = 0
        Me.lblJigyoShumokuName.Text = "事業種目"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(336, 272)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'txtDaihyoshaAddress2
        '
        Me.txtDaihyoshaAddress2.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtDaihyoshaAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress2.Location = New System.Drawing.Point(472, 248)
        Me.txtDaihyoshaAddress2.MaxLength = 40
        Me.txtDaihyoshaAddress2.Name = "txtDaihyoshaAddress2"
        Me.txtDaihyoshaAddress2.ReadOnly = True
        Me.txtDaihyoshaAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress2.TabIndex = 12
        Me.txtDaihyoshaAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaAddress1
        '
        Me.txtDaihyoshaAddress1.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtDaihyoshaAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaAddress1.Location = New System.Drawing.Point(472, 229)
        Me.txtDaihyoshaAddress1.MaxLength = 40
        Me.txtDaihyoshaAddress1.Name = "txtDaihyoshaAddress1"
        Me.txtDaihyoshaAddress1.ReadOnly = True
        Me.txtDaihyoshaAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaAddress1.TabIndex = 11
        Me.txtDaihyoshaAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'btnDaihyoshaAddressFromZip
        '
        Appearance7.Image = resources.GetObject("Appearance71.Image")
        Appearance7.ImageBackground = CType(resources.GetObject("Appearance71.ImageBackground"), System.Drawing.Image)
        Appearance7.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance7.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnDaihyoshaAddressFromZip.Appearance = Appearance7
        Me.btnDaihyoshaAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDaihyoshaAddressFromZip.Enabled = False
        Me.btnDaihyoshaAddressFromZip.Location = New System.Drawing.Point(568, 204)
        Me.btnDaihyoshaAddressFromZip.Name = "btnDaihyoshaAddressFromZip"
        Me.btnDaihyoshaAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnDaihyoshaAddressFromZip.TabIndex = 0
        Me.btnDaihyoshaAddressFromZip.TabStop = False
        Me.btnDaihyoshaAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtDaihyoshaZip
        '
        Me.txtDaihyoshaZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtDaihyoshaZip.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtDaihyoshaZip.Location = New System.Drawing.Point(490, 206)
        Me.txtDaihyoshaZip.Name = "txtDaihyoshaZip"
        Me.txtDaihyoshaZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtDaihyoshaZip.ReadOnly = True
        Me.txtDaihyoshaZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaZip.Size = New System.Drawing.Size(72, 20)
        Me.txtDaihyoshaZip.TabIndex = 10
        Me.txtDaihyoshaZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtDaihyoshaZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtDaihyoshaZip.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtDaihyoshaZip.Value = ""
        '
        'lblDaihyoshaZip
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaZip.Appearance = Appearance8
        Me.lblDaihyoshaZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaZip.Location = New System.Drawing.Point(472, 208)
        Me.lblDaihyoshaZip.Name = "lblDaihyoshaZip"
        Me.lblDaihyoshaZip.Size = New System.Drawing.Size(16, 16)
        Me.lblDaihyoshaZip.TabIndex = 0
        Me.lblDaihyoshaZip.Text = "〒"
        '
        'lblDaihyoshaAddress
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaAddress.Appearance = Appearance9
        Me.lblDaihyoshaAddress.JustifyFull = True
        Me.lblDaihyoshaAddress.Location = New System.Drawing.Point(340, 201)
        Me.lblDaihyoshaAddress.Name = "lblDaihyoshaAddress"
        Me.lblDaihyoshaAddress.Size = New System.Drawing.Size(120, 70)
        Me.lblDaihyoshaAddress.TabIndex = 0
        Me.lblDaihyoshaAddress.Text = "代表者住所"
        '
        'txtDaihyoshaName
        '
        Me.txtDaihyoshaName.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtDaihyoshaName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDaihyoshaName.Location = New System.Drawing.Point(472, 174)
        Me.txtDaihyoshaName.MaxLength = 36
        Me.txtDaihyoshaName.Name = "txtDaihyoshaName"
        Me.txtDaihyoshaName.ReadOnly = True
        Me.txtDaihyoshaName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaName.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaName.TabIndex = 9
        Me.txtDaihyoshaName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtDaihyoshaFurigana
        '
        Me.txtDaihyoshaFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtDaihyoshaFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDaihyoshaFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDaihyoshaFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtDaihyoshaFurigana.Location = New System.Drawing.Point(472, 150)
        Me.txtDaihyoshaFurigana.MaxLength = 36
        Me.txtDaihyoshaFurigana.Name = "txtDaihyoshaFurigana"
        Me.txtDaihyoshaFurigana.ReadOnly = True
        Me.txtDaihyoshaFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDaihyoshaFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtDaihyoshaFurigana.TabIndex = 8
        Me.txtDaihyoshaFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtDaihyoshaFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblDaihyoshaName
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName.Appearance = Appearance10
        Me.lblDaihyoshaName.JustifyFull = True
        Me.lblDaihyoshaName.Location = New System.Drawing.Point(341, 176)
        Me.lblDaihyoshaName.Name = "lblDaihyoshaName"
        Me.lblDaihyoshaName.Size = New System.Drawing.Size(119, 16)
        Me.lblDaihyoshaName.TabIndex = 0
        Me.lblDaihyoshaName.Text = "代表者氏名"
        '
        'lblDaihyoshaFrigana
        '
        Me.lblDaihyoshaFrigana.JustifyFull = True
        Me.lblDaihyoshaFrigana.Location = New System.Drawing.Point(340, 152)
        Me.lblDaihyoshaFrigana.Name = "lblDaihyoshaFrigana"
        Me.lblDaihyoshaFrigana.Size = New System.Drawing.Size(120, 16)
        Me.lblDaihyoshaFrigana.TabIndex = 0
        Me.lblDaihyoshaFrigana.Text = " （フリガナ） "
        '
        'txtNozeichiAddress2
        '
        Me.txtNozeichiAddress2.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtNozeichiAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress2.Location = New System.Drawing.Point(472, 98)
        Me.txtNozeichiAddress2.MaxLength = 40
        Me.txtNozeichiAddress2.Name = "txtNozeichiAddress2"
        Me.txtNozeichiAddress2.ReadOnly = True
        Me.txtNozeichiAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress2.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress2.TabIndex = 6
        Me.txtNozeichiAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNozeichiAddress1
        '
        Me.txtNozeichiAddress1.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtNozeichiAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNozeichiAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNozeichiAddress1.Location = New System.Drawing.Point(472, 79)
        Me.txtNozeichiAddress1.MaxLength = 40
        Me.txtNozeichiAddress1.Name = "txtNozeichiAddress1"
        Me.txtNozeichiAddress1.ReadOnly = True
        Me.txtNozeichiAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiAddress1.Size = New System.Drawing.Size(328, 20)
        Me.txtNozeichiAddress1.TabIndex = 5
        Me.txtNozeichiAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNozeichiAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'btnNozeichiAddressFromZip
        '
        Appearance11.Image = resources.GetObject("Appearance75.Image")
        Appearance11.ImageBackground = CType(resources.GetObject("Appearance75.ImageBackground"), System.Drawing.Image)
        Appearance11.ImageHAlign = Infragistics.Win.HAlign.Center
        Appearance11.ImageVAlign = Infragistics.Win.VAlign.Middle
        Me.btnNozeichiAddressFromZip.Appearance = Appearance11
        Me.btnNozeichiAddressFromZip.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNozeichiAddressFromZip.Enabled = False
        Me.btnNozeichiAddressFromZip.Location = New System.Drawing.Point(568, 54)
        Me.btnNozeichiAddressFromZip.Name = "btnNozeichiAddressFromZip"
        Me.btnNozeichiAddressFromZip.Size = New System.Drawing.Size(32, 24)
        Me.btnNozeichiAddressFromZip.TabIndex = 0
        Me.btnNozeichiAddressFromZip.TabStop = False
        Me.btnNozeichiAddressFromZip.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'txtNozeichiZip
        '
        Me.txtNozeichiZip.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNozeichiZip.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNozeichiZip.Format = New GrapeCity.Win.Input.MaskFormat("\D{3}-\D{4}", "", "")
        Me.txtNozeichiZip.Location = New System.Drawing.Point(494, 56)
        Me.txtNozeichiZip.Name = "txtNozeichiZip"
        Me.txtNozeichiZip.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtNozeichiZip.ReadOnly = True
        Me.txtNozeichiZip.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNozeichiZip.Size = New System.Drawing.Size(72, 20)
        Me.txtNozeichiZip.TabIndex = 4
        Me.txtNozeichiZip.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNozeichiZip.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNozeichiZip.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtNozeichiZip.Value = ""
        '
        'lblNozeichiZip
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblNozeichiZip.Appearance = Appearance12
        Me.lblNozeichiZip.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNozeichiZip.Location = New System.Drawing.Point(472, 58)
        Me.lblNozeichiZip.Name = "lblNozeichiZip"
        Me.lblNozeichiZip.Size = New System.Drawing.Size(16, 16)
        Me.lblNozeichiZip.TabIndex = 0
        Me.lblNozeichiZip.Text = "〒"
        '
        'txtHojinName
        '
        Me.txtHojinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtHojinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHojinName.Location = New System.Drawing.Point(472, 29)
        Me.txtHojinName.MaxLength = 40
        Me.txtHojinName.Name = "txtHojinName"
        Me.txtHojinName.ReadOnly = True
        Me.txtHojinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinName.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinName.TabIndex = 3
        Me.txtHojinName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtHojinFurigana
        '
        Me.txtHojinFurigana.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtHojinFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtHojinFurigana.Location = New System.Drawing.Point(472, 6)
        Me.txtHojinFurigana.MaxLength = 40
        Me.txtHojinFurigana.Name = "txtHojinFurigana"
        Me.txtHojinFurigana.ReadOnly = True
        Me.txtHojinFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinFurigana.Size = New System.Drawing.Size(328, 20)
        Me.txtHojinFurigana.TabIndex = 2
        Me.txtHojinFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtHojinFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtZeimushoName
        '
        Me.txtZeimushoName.ControlEffect = GrapeCity.Win.Input.ControlEffect.DirectText
        Me.txtZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeimushoName.Location = New System.Drawing.Point(40, 265)
        Me.txtZeimushoName.MaxLength = 20
        Me.txtZeimushoName.Name = "txtZeimushoName"
        Me.txtZeimushoName.ReadOnly = True
        Me.txtZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeimushoName.Size = New System.Drawing.Size(168, 20)
        Me.txtZeimushoName.TabIndex = 0
        Me.txtZeimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        '
        'lblZeimushocho
        '
        Appearance13.TextHAlignAsString = "Left"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblZeimushocho.Appearance = Appearance13
        Me.lblZeimushocho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimushocho.Location = New System.Drawing.Point(224, 264)
        Me.lblZeimushocho.Name = "lblZeimushocho"
        Me.lblZeimushocho.Size = New System.Drawing.Size(88, 23)
        Me.lblZeimushocho.TabIndex = 0
        Me.lblZeimushocho.Text = "税務署長殿"
        '
        'lblNozeichi
        '
        Appearance14.TextHAlignAsString = "Left"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNozeichi.Appearance = Appearance14
        Me.lblNozeichi.JustifyFull = True
        Me.lblNozeichi.Location = New System.Drawing.Point(341, 56)
        Me.lblNozeichi.Name = "lblNozeichi"
        Me.lblNozeichi.Size = New System.Drawing.Size(120, 88)
        Me.lblNozeichi.TabIndex = 0
        Me.lblNozeichi.Text = "納税地"
        '
        'lblHojinName
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblHojinName.Appearance = Appearance15
        Me.lblHojinName.JustifyFull = True
        Me.lblHojinName.Location = New System.Drawing.Point(341, 31)
        Me.lblHojinName.Name = "lblHojinName"
        Me.lblHojinName.Size = New System.Drawing.Size(119, 16)
        Me.lblHojinName.TabIndex = 0
        Me.lblHojinName.Text = "法人名等"
        '
        'lblHojinFurigana
        '
        Me.lblHojinFurigana.JustifyFull = True
        Me.lblHojinFurigana.Location = New System.Drawing.Point(339, 8)
        Me.lblHojinFurigana.Name = "lblHojinFurigana"
        Me.lblHojinFurigana.Size = New System.Drawing.Size(123, 16)
        Me.lblHojinFurigana.TabIndex = 0
        Me.lblHojinFurigana.Text = " （フリガナ） "
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(336, 200)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(336, 144)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(337, 52)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(473, 1)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(464, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 304)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(336, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 304)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Holizontal
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(2, 304)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(806, 2)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'txtKurimodoshiKessonKingaku
        '
        Me.txtKurimodoshiKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    End Sub

End Class
