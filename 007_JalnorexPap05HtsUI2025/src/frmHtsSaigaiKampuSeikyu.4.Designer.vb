Partial Class frmHtsSaigaiKampuSeikyu
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    Friend WithEvents lblKampuKinyuBank2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuYubinName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKampuKinyuYubinName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuYuchoNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHyphen As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuYuchoSign As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKampuKinyuYubinChokinNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuYubinMadoguchi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuYubinChokin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnInyo As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblKampuKinyuYokinShurui As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine66 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKampuKinyuKozaNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKampuKinyuKozaNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents cboKampuKinyuShitenKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents cboKampuKinyuBankKbn As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents txtKampuKinyuShitenName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtKampuKinyuBankName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblKampuKinyuYokin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKampuKinyuBank1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine67 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblLeaseTorimodoshiZeigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKurimodoshiSaigaiKessonKingaku2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKesson5 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKesson4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine68 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShinkokushoKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine69 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents txtHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblHojinNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine71 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblNozeichiAddress As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine73 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine74 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine75 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKampuJigyoNendo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSaigaiKessonNendo2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnAddressSearch2 As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnAddressSearch1 As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents txtTel As Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
    Friend WithEvents lblTel As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZei4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZei3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinZei2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShotoku4 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine76 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblShotoku3 As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance306 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance307 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance308 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance309 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance310 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance311 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance312 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance313 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance314 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance315 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance316 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance317 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance318 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance319 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance320 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance321 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance322 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance323 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance324 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance325 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblKampuKinyuBank2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank2.JustifyFull = True
        Me.lblKampuKinyuBank2.Location = New System.Drawing.Point(8, 1002)
        Me.lblKampuKinyuBank2.Name = "lblKampuKinyuBank2"
        Me.lblKampuKinyuBank2.Size = New System.Drawing.Size(98, 15)
        Me.lblKampuKinyuBank2.TabIndex = 118
        Me.lblKampuKinyuBank2.Text = "とする金融機関"
        Me.txtKampuKinyuYubinName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuYubinName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYubinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuYubinName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuYubinName.Location = New System.Drawing.Point(544, 1057)
        Me.txtKampuKinyuYubinName.MaxLength = 20
        Me.txtKampuKinyuYubinName.Name = "txtKampuKinyuYubinName"
        Me.txtKampuKinyuYubinName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYubinName.Size = New System.Drawing.Size(133, 20)
        Me.txtKampuKinyuYubinName.TabIndex = 35
        Me.txtKampuKinyuYubinName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYubinName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        appearance306.TextHAlignAsString = "Left"
        appearance306.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYubinName.Appearance = appearance306
        Me.lblKampuKinyuYubinName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYubinName.Location = New System.Drawing.Point(456, 1058)
        Me.lblKampuKinyuYubinName.Name = "lblKampuKinyuYubinName"
        Me.lblKampuKinyuYubinName.Size = New System.Drawing.Size(88, 16)
        Me.lblKampuKinyuYubinName.TabIndex = 117
        Me.lblKampuKinyuYubinName.Text = "　 郵便局名等"
        Me.txtKampuKinyuYuchoNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuYuchoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYuchoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuYuchoNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuYuchoNumber.Location = New System.Drawing.Point(664, 993)
        Me.txtKampuKinyuYuchoNumber.MaxLength = 8
        Me.txtKampuKinyuYuchoNumber.Name = "txtKampuKinyuYuchoNumber"
        Me.txtKampuKinyuYuchoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYuchoNumber.Size = New System.Drawing.Size(54, 20)
        Me.txtKampuKinyuYuchoNumber.TabIndex = 34
        Me.txtKampuKinyuYuchoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYuchoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        appearance307.TextHAlignAsString = "Center"
        appearance307.TextVAlignAsString = "Middle"
        Me.lblHyphen.Appearance = appearance307
        Me.lblHyphen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHyphen.Location = New System.Drawing.Point(648, 997)
        Me.lblHyphen.Name = "lblHyphen"
        Me.lblHyphen.Size = New System.Drawing.Size(8, 16)
        Me.lblHyphen.TabIndex = 116
        Me.lblHyphen.Text = "－"
        Me.txtKampuKinyuYuchoSign.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuYuchoSign.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuYuchoSign.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuYuchoSign.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuYuchoSign.Location = New System.Drawing.Point(600, 993)
        Me.txtKampuKinyuYuchoSign.MaxLength = 5
        Me.txtKampuKinyuYuchoSign.Name = "txtKampuKinyuYuchoSign"
        Me.txtKampuKinyuYuchoSign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuYuchoSign.Size = New System.Drawing.Size(38, 20)
        Me.txtKampuKinyuYuchoSign.TabIndex = 33
        Me.txtKampuKinyuYuchoSign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuYuchoSign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        appearance308.TextHAlignAsString = "Left"
        appearance308.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYubinChokinNumber.Appearance = appearance308
        Me.lblKampuKinyuYubinChokinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYubinChokinNumber.Location = New System.Drawing.Point(459, 995)
        Me.lblKampuKinyuYubinChokinNumber.Name = "lblKampuKinyuYubinChokinNumber"
        Me.lblKampuKinyuYubinChokinNumber.Size = New System.Drawing.Size(136, 16)
        Me.lblKampuKinyuYubinChokinNumber.TabIndex = 119
        Me.lblKampuKinyuYubinChokinNumber.Text = "　 貯金口座の記号番号"
        Me.lblKampuYubinMadoguchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuYubinMadoguchi.Location = New System.Drawing.Point(456, 1034)
        Me.lblKampuYubinMadoguchi.Name = "lblKampuYubinMadoguchi"
        Me.lblKampuYubinMadoguchi.Size = New System.Drawing.Size(268, 16)
        Me.lblKampuYubinMadoguchi.TabIndex = 114
        Me.lblKampuYubinMadoguchi.Text = "３ 郵便局等の窓口での受取りを希望する場合"
        Me.lblKampuYubinChokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuYubinChokin.Location = New System.Drawing.Point(456, 970)
        Me.lblKampuYubinChokin.Name = "lblKampuYubinChokin"
        Me.lblKampuYubinChokin.Size = New System.Drawing.Size(296, 16)
        Me.lblKampuYubinChokin.TabIndex = 113
        Me.lblKampuYubinChokin.Text = "２ ゆうちょ銀行の貯金口座に振込みを希望する場合"
        Me.btnInyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnInyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInyo.Location = New System.Drawing.Point(8, 1058)
        Me.btnInyo.Name = "btnInyo"
        Me.btnInyo.Size = New System.Drawing.Size(96, 23)
        Me.btnInyo.TabIndex = 27
        Me.btnInyo.TabStop = False
        Me.btnInyo.Text = "別表一より引用"
        Me.btnInyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        appearance309.TextHAlignAsString = "Center"
        appearance309.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuYokinShurui.Appearance = appearance309
        Me.lblKampuKinyuYokinShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYokinShurui.Location = New System.Drawing.Point(222, 1061)
        Me.lblKampuKinyuYokinShurui.Name = "lblKampuKinyuYokinShurui"
        Me.lblKampuKinyuYokinShurui.Size = New System.Drawing.Size(32, 16)
        Me.lblKampuKinyuYokinShurui.TabIndex = 115
        Me.lblKampuKinyuYokinShurui.Text = "預金"
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(441, 963)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 133)
        Me.JalnorexLine66.TabIndex = 110
        Me.JalnorexLine66.TabStop = False
        appearance310.TextHAlignAsString = "Center"
        appearance310.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuKozaNumber.Appearance = appearance310
        Me.lblKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuKozaNumber.Location = New System.Drawing.Point(278, 1061)
        Me.lblKampuKinyuKozaNumber.Name = "lblKampuKinyuKozaNumber"
        Me.lblKampuKinyuKozaNumber.Size = New System.Drawing.Size(56, 16)
        Me.lblKampuKinyuKozaNumber.TabIndex = 109
        Me.lblKampuKinyuKozaNumber.Text = "口座番号"
        Me.txtKampuKinyuKozaNumber.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuKozaNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuKozaNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuKozaNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKampuKinyuKozaNumber.Location = New System.Drawing.Point(335, 1058)
        Me.txtKampuKinyuKozaNumber.MaxLength = 10
        Me.txtKampuKinyuKozaNumber.Name = "txtKampuKinyuKozaNumber"
        Me.txtKampuKinyuKozaNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuKozaNumber.Size = New System.Drawing.Size(72, 20)
        Me.txtKampuKinyuKozaNumber.TabIndex = 32
        Me.txtKampuKinyuKozaNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuKozaNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuShitenKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.cboKampuKinyuShitenKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKampuKinyuShitenKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuShitenKbn.IntegralHeight = False
        Me.cboKampuKinyuShitenKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本店", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支店", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "出張所", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "本所", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "支所", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "上記以外", Nothing, "6", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuShitenKbn.Location = New System.Drawing.Point(308, 1026)
        Me.cboKampuKinyuShitenKbn.MaxLength = 6
        Me.cboKampuKinyuShitenKbn.Name = "cboKampuKinyuShitenKbn"
        Me.cboKampuKinyuShitenKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKampuKinyuShitenKbn.Size = New System.Drawing.Size(72, 20)
        Me.cboKampuKinyuShitenKbn.TabIndex = 30
        Me.cboKampuKinyuShitenKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuShitenKbn.Value = ""
        Me.cboKampuKinyuBankKbn.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.cboKampuKinyuBankKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKampuKinyuBankKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKampuKinyuBankKbn.IntegralHeight = False
        Me.cboKampuKinyuBankKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "銀行", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "金庫", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "組合", Nothing, "3", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "農協", Nothing, "4", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "漁協", Nothing, "5", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboKampuKinyuBankKbn.Location = New System.Drawing.Point(308, 994)
        Me.cboKampuKinyuBankKbn.MaxLength = 4
        Me.cboKampuKinyuBankKbn.Name = "cboKampuKinyuBankKbn"
        Me.cboKampuKinyuBankKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboKampuKinyuBankKbn.Size = New System.Drawing.Size(48, 20)
        Me.cboKampuKinyuBankKbn.TabIndex = 28
        Me.cboKampuKinyuBankKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboKampuKinyuBankKbn.Value = ""
        Me.txtKampuKinyuShitenName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuShitenName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuShitenName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuShitenName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuShitenName.Location = New System.Drawing.Point(148, 1026)
        Me.txtKampuKinyuShitenName.MaxLength = 20
        Me.txtKampuKinyuShitenName.Name = "txtKampuKinyuShitenName"
        Me.txtKampuKinyuShitenName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuShitenName.Size = New System.Drawing.Size(133, 20)
        Me.txtKampuKinyuShitenName.TabIndex = 29
        Me.txtKampuKinyuShitenName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuShitenName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKampuKinyuBankName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Custom
        Me.txtKampuKinyuBankName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKinyuBankName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKinyuBankName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKampuKinyuBankName.Location = New System.Drawing.Point(148, 994)
        Me.txtKampuKinyuBankName.MaxLength = 20
        Me.txtKampuKinyuBankName.Name = "txtKampuKinyuBankName"
        Me.txtKampuKinyuBankName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKampuKinyuBankName.Size = New System.Drawing.Size(133, 20)
        Me.txtKampuKinyuBankName.TabIndex = 27
        Me.txtKampuKinyuBankName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtKampuKinyuBankName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.lblKampuKinyuYokin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuYokin.Location = New System.Drawing.Point(128, 970)
        Me.lblKampuKinyuYokin.Name = "lblKampuKinyuYokin"
        Me.lblKampuKinyuYokin.Size = New System.Drawing.Size(264, 16)
        Me.lblKampuKinyuYokin.TabIndex = 108
        Me.lblKampuKinyuYokin.Text = "１ 銀行等の預金口座に振込みを希望する場合"
        appearance311.TextVAlignAsString = "Middle"
        Me.lblKampuKinyuBank1.Appearance = appearance311
        Me.lblKampuKinyuBank1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKinyuBank1.JustifyFull = True
        Me.lblKampuKinyuBank1.Location = New System.Drawing.Point(8, 986)
        Me.lblKampuKinyuBank1.Name = "lblKampuKinyuBank1"
        Me.lblKampuKinyuBank1.Size = New System.Drawing.Size(98, 15)
        Me.lblKampuKinyuBank1.TabIndex = 111
        Me.lblKampuKinyuBank1.Text = "還付を受けよう"
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(112, 939)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 158)
        Me.JalnorexLine67.TabIndex = 120
        Me.JalnorexLine67.TabStop = False
        appearance312.TextHAlignAsString = "Center"
        appearance312.TextVAlignAsString = "Middle"
        Me.lblLeaseTorimodoshiZeigaku.Appearance = appearance312
        Me.lblLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLeaseTorimodoshiZeigaku.JustifyFull = True
        Me.lblLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(67, 824)
        Me.lblLeaseTorimodoshiZeigaku.Name = "lblLeaseTorimodoshiZeigaku"
        Me.lblLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblLeaseTorimodoshiZeigaku.TabIndex = 106
        Me.lblLeaseTorimodoshiZeigaku.Text = "リース特別控除取戻税額"
        appearance313.TextHAlignAsString = "Center"
        appearance313.TextVAlignAsString = "Middle"
        Me.lblKurimodoshiSaigaiKessonKingaku2.Appearance = appearance313
        Me.lblKurimodoshiSaigaiKessonKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurimodoshiSaigaiKessonKingaku2.JustifyFull = True
        Me.lblKurimodoshiSaigaiKessonKingaku2.Location = New System.Drawing.Point(67, 600)
        Me.lblKurimodoshiSaigaiKessonKingaku2.Name = "lblKurimodoshiSaigaiKessonKingaku2"
        Me.lblKurimodoshiSaigaiKessonKingaku2.Size = New System.Drawing.Size(287, 15)
        Me.lblKurimodoshiSaigaiKessonKingaku2.TabIndex = 104
        Me.lblKurimodoshiSaigaiKessonKingaku2.Text = "繰り戻す災害損失欠損金額"
        appearance314.TextVAlignAsString = "Middle"
        Me.lblKesson5.Appearance = appearance314
        Me.lblKesson5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson5.Location = New System.Drawing.Point(8, 605)
        Me.lblKesson5.Name = "lblKesson5"
        Me.lblKesson5.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson5.TabIndex = 103
        Me.lblKesson5.Text = "額"
        appearance315.TextVAlignAsString = "Middle"
        Me.lblKesson4.Appearance = appearance315
        Me.lblKesson4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson4.Location = New System.Drawing.Point(8, 590)
        Me.lblKesson4.Name = "lblKesson4"
        Me.lblKesson4.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson4.TabIndex = 102
        Me.lblKesson4.Text = "失欠損金"
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(457, 403)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 105)
        Me.JalnorexLine68.TabIndex = 99
        Me.JalnorexLine68.TabStop = False
        appearance316.TextHAlignAsString = "Left"
        appearance316.TextVAlignAsString = "Middle"
        Me.lblShinkokushoKbn.Appearance = appearance316
        Me.lblShinkokushoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShinkokushoKbn.Location = New System.Drawing.Point(399, 420)
        Me.lblShinkokushoKbn.Name = "lblShinkokushoKbn"
        Me.lblShinkokushoKbn.Size = New System.Drawing.Size(57, 23)
        Me.lblShinkokushoKbn.TabIndex = 98
        Me.lblShinkokushoKbn.Text = "申告書"
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(336, 310)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(473, 1)
        Me.JalnorexLine69.TabIndex = 97
        Me.JalnorexLine69.TabStop = False
        Me.txtHojinNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtHojinNumber.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.txtHojinNumber.Location = New System.Drawing.Point(472, 151)
        Me.txtHojinNumber.MaxLength = 13
        Me.txtHojinNumber.Name = "txtHojinNumber"
        Me.txtHojinNumber.ReadOnly = True
        Me.txtHojinNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNumber.Size = New System.Drawing.Size(114, 21)
        Me.txtHojinNumber.TabIndex = 7
        Me.txtHojinNumber.TabStop = False
        Me.txtHojinNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtHojinNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        appearance317.TextHAlignAsString = "Left"
        appearance317.TextVAlignAsString = "Middle"
        Me.lblHojinNumber.Appearance = appearance317
        Me.lblHojinNumber.JustifyFull = True
        Me.lblHojinNumber.Location = New System.Drawing.Point(340, 151)
        Me.lblHojinNumber.Name = "lblHojinNumber"
        Me.lblHojinNumber.Size = New System.Drawing.Size(119, 24)
        Me.lblHojinNumber.TabIndex = 95
        Me.lblHojinNumber.Text = "法人番号"
        Me.JalnorexLine71.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine71.LineWidth = 2
        Me.JalnorexLine71.Location = New System.Drawing.Point(3, 1133)
        Me.JalnorexLine71.Name = "JalnorexLine71"
        Me.JalnorexLine71.Size = New System.Drawing.Size(806, 2)
        Me.JalnorexLine71.TabIndex = 0
        Me.JalnorexLine71.TabStop = False
        appearance318.TextHAlignAsString = "Left"
        appearance318.TextVAlignAsString = "Middle"
        Me.lblNozeichiAddress.Appearance = appearance318
        Me.lblNozeichiAddress.JustifyFull = True
        Me.lblNozeichiAddress.Location = New System.Drawing.Point(340, 4)
        Me.lblNozeichiAddress.Name = "lblNozeichiAddress"
        Me.lblNozeichiAddress.Size = New System.Drawing.Size(120, 88)
        Me.lblNozeichiAddress.TabIndex = 0
        Me.lblNozeichiAddress.Text = "納税地"
        Me.JalnorexLine73.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine73.Location = New System.Drawing.Point(336, 178)
        Me.JalnorexLine73.Name = "JalnorexLine73"
        Me.JalnorexLine73.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine73.TabIndex = 0
        Me.JalnorexLine73.TabStop = False
        Me.JalnorexLine74.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine74.Location = New System.Drawing.Point(336, 235)
        Me.JalnorexLine74.Name = "JalnorexLine74"
        Me.JalnorexLine74.Size = New System.Drawing.Size(472, 1)
        Me.JalnorexLine74.TabIndex = 0
        Me.JalnorexLine74.TabStop = False
        Me.JalnorexLine75.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine75.LineWidth = 2
        Me.JalnorexLine75.Location = New System.Drawing.Point(-1, 1227)
        Me.JalnorexLine75.Name = "JalnorexLine75"
        Me.JalnorexLine75.Size = New System.Drawing.Size(2, 56)
        Me.JalnorexLine75.TabIndex = 0
        Me.JalnorexLine75.TabStop = False
        appearance319.TextHAlignAsString = "Center"
        appearance319.TextVAlignAsString = "Middle"
        Me.lblKampuJigyoNendo2.Appearance = appearance319
        Me.lblKampuJigyoNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuJigyoNendo2.JustifyFull = True
        Me.lblKampuJigyoNendo2.Location = New System.Drawing.Point(466, 432)
        Me.lblKampuJigyoNendo2.Name = "lblKampuJigyoNendo2"
        Me.lblKampuJigyoNendo2.Size = New System.Drawing.Size(145, 21)
        Me.lblKampuJigyoNendo2.TabIndex = 42
        Me.lblKampuJigyoNendo2.Text = "事業年度"
        appearance320.TextHAlignAsString = "Center"
        appearance320.TextVAlignAsString = "Middle"
        Me.lblSaigaiKessonNendo2.Appearance = appearance320
        Me.lblSaigaiKessonNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiKessonNendo2.JustifyFull = True
        Me.lblSaigaiKessonNendo2.Location = New System.Drawing.Point(18, 432)
        Me.lblSaigaiKessonNendo2.Name = "lblSaigaiKessonNendo2"
        Me.lblSaigaiKessonNendo2.Size = New System.Drawing.Size(145, 21)
        Me.lblSaigaiKessonNendo2.TabIndex = 41
        Me.lblSaigaiKessonNendo2.Text = "事業年度"
        Me.btnAddressSearch2.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAddressSearch2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddressSearch2.Location = New System.Drawing.Point(606, 236)
        Me.btnAddressSearch2.Name = "btnAddressSearch2"
        Me.btnAddressSearch2.Size = New System.Drawing.Size(91, 24)
        Me.btnAddressSearch2.TabIndex = 10
        Me.btnAddressSearch2.TabStop = False
        Me.btnAddressSearch2.Text = "住所から検索"
        Me.btnAddressSearch2.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.btnAddressSearch1.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAddressSearch1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddressSearch1.Location = New System.Drawing.Point(606, 4)
        Me.btnAddressSearch1.Name = "btnAddressSearch1"
        Me.btnAddressSearch1.Size = New System.Drawing.Size(91, 24)
        Me.btnAddressSearch1.TabIndex = 2
        Me.btnAddressSearch1.TabStop = False
        Me.btnAddressSearch1.Text = "住所から検索"
        Me.btnAddressSearch1.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        Me.txtTel.IsOverWrite = False
        Me.txtTel.Location = New System.Drawing.Point(640, 72)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(153, 20)
        Me.txtTel.TabIndex = 4
        Me.txtTel.Tel = ""
        Me.txtTel.Tel1 = ""
        Me.txtTel.Tel2 = ""
        Me.txtTel.Tel3 = ""
        Me.txtTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.Value = ""
        Me.lblTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTel.JustifyFull = True
        Me.lblTel.Location = New System.Drawing.Point(583, 75)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(222, 16)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "電話(                )"
        appearance321.TextVAlignAsString = "Middle"
        Me.lblHojinZei4.Appearance = appearance321
        Me.lblHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei4.Location = New System.Drawing.Point(8, 824)
        Me.lblHojinZei4.Name = "lblHojinZei4"
        Me.lblHojinZei4.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei4.TabIndex = 0
        Me.lblHojinZei4.Text = "額"
        appearance322.TextVAlignAsString = "Middle"
        Me.lblHojinZei3.Appearance = appearance322
        Me.lblHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei3.Location = New System.Drawing.Point(8, 806)
        Me.lblHojinZei3.Name = "lblHojinZei3"
        Me.lblHojinZei3.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei3.TabIndex = 0
        Me.lblHojinZei3.Text = "の法人税"
        appearance323.TextVAlignAsString = "Middle"
        Me.lblHojinZei2.Appearance = appearance323
        Me.lblHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei2.Location = New System.Drawing.Point(8, 790)
        Me.lblHojinZei2.Name = "lblHojinZei2"
        Me.lblHojinZei2.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei2.TabIndex = 0
        Me.lblHojinZei2.Text = "事業年度"
        appearance324.TextVAlignAsString = "Middle"
        Me.lblShotoku4.Appearance = appearance324
        Me.lblShotoku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku4.Location = New System.Drawing.Point(8, 681)
        Me.lblShotoku4.Name = "lblShotoku4"
        Me.lblShotoku4.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku4.TabIndex = 0
        Me.lblShotoku4.Text = "額"
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.Location = New System.Drawing.Point(337, 95)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(473, 1)
        Me.JalnorexLine76.TabIndex = 0
        Me.JalnorexLine76.TabStop = False
        appearance325.TextVAlignAsString = "Middle"
        Me.lblShotoku3.Appearance = appearance325
    End Sub

End Class
