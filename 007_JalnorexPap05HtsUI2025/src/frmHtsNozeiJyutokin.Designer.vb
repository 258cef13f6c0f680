Partial Class frmHtsNozeiJyutokin
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents lblMessage As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine8 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine9 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine10 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine11 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents lblKigou1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKigou2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblHojinTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtHojinTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtDofukenTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblDofukenTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblShichosonTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShichosonTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtKuriireNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKuriireNozeiJutoKin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtShotokuKingakuSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtTokiriekiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblShotokuKingakuSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTokiriekiSogaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblUchiwake As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlNouzeiJyutokin As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine12 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine13 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine14 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents btnClose As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents optTotalChkOK As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTotalChkCancel As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents txtJigyoTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoTotalToukiHasseiZei As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNofusubekiTokubetsuzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNofusubekiTokubetsuzeigaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents JalnorexLine15 As Jalnorex.Pap05.Framework.UI.JalnorexLine

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnClose = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblMessage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShotokuKingakuSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKuriireNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokiriekiSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblHojinTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHojinTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDofukenTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblDofukenTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShichosonTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShichosonTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblShotokuKingakuSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKuriireNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokiriekiSogaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigou1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKigou2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblUchiwake = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlNouzeiJyutokin = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNofusubekiTokubetsuzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNofusubekiTokubetsuzeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.optTotalChkCancel = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optTotalChkOK = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJigyoTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtJigyoTotalToukiHasseiZei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        CType(Me.txtShotokuKingakuSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireNozeiJutoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiriekiSogaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHojinTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDofukenTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShichosonTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNouzeiJyutokin.SuspendLayout()
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(488, 316)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(72, 30)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblMessage
        '
        Appearance1.ForeColor = System.Drawing.Color.Black
        Appearance1.ForeColorDisabled = System.Drawing.Color.DarkGreen
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblMessage.Appearance = Appearance1
        Me.lblMessage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(16, 290)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(528, 24)
        Me.lblMessage.TabIndex = 121
        Me.lblMessage.Text = "損金算入納税充当金を算出する際に事業税・地方法人特別税の額も含めますか？"
        '
        'lblTitle
        '
        Appearance2.ForeColor = System.Drawing.Color.Black
        Appearance2.ForeColorDisabled = System.Drawing.Color.Green
        Appearance2.TextHAlignAsString = "Left"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = Appearance2
        Me.lblTitle.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(232, 25)
        Me.lblTitle.TabIndex = 79
        Me.lblTitle.Text = "納税充当金計算結果確認画面"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine1.Location = New System.Drawing.Point(24, 40)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine1.TabIndex = 122
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine2.Location = New System.Drawing.Point(216, 40)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine2.TabIndex = 123
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine3.Location = New System.Drawing.Point(416, 40)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(134, 72)
        Me.JalnorexLine3.TabIndex = 124
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine4.Location = New System.Drawing.Point(132, 162)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(270, 121)
        Me.JalnorexLine4.TabIndex = 125
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine5.Location = New System.Drawing.Point(24, 87)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine5.TabIndex = 126
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine6.Location = New System.Drawing.Point(216, 87)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine6.TabIndex = 127
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine7.Location = New System.Drawing.Point(416, 87)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(134, 1)
        Me.JalnorexLine7.TabIndex = 128
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(132, 186)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(270, 1)
        Me.JalnorexLine8.TabIndex = 129
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.Location = New System.Drawing.Point(132, 210)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(270, 1)
        Me.JalnorexLine9.TabIndex = 130
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine10.Location = New System.Drawing.Point(132, 234)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(270, 1)
        Me.JalnorexLine10.TabIndex = 131
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(268, 162)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 120)
        Me.JalnorexLine11.TabIndex = 132
        Me.JalnorexLine11.TabStop = False
        '
        'txtShotokuKingakuSogaku
        '
        Me.txtShotokuKingakuSogaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShotokuKingakuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingakuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShotokuKingakuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShotokuKingakuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotokuKingakuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShotokuKingakuSogaku.Location = New System.Drawing.Point(26, 89)
        Me.txtShotokuKingakuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingakuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingakuSogaku.Name = "txtShotokuKingakuSogaku"
        Me.txtShotokuKingakuSogaku.ReadOnly = True
        Me.txtShotokuKingakuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKingakuSogaku.Size = New System.Drawing.Size(130, 21)
        Me.txtShotokuKingakuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuSogaku.TabIndex = 0
        Me.txtShotokuKingakuSogaku.TabStop = False
        Me.txtShotokuKingakuSogaku.Value = Nothing
        '
        'txtKuriireNozeiJutoKin
        '
        Me.txtKuriireNozeiJutoKin.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKuriireNozeiJutoKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireNozeiJutoKin.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKuriireNozeiJutoKin.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtKuriireNozeiJutoKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKuriireNozeiJutoKin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireNozeiJutoKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKuriireNozeiJutoKin.Location = New System.Drawing.Point(218, 89)
        Me.txtKuriireNozeiJutoKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireNozeiJutoKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireNozeiJutoKin.Name = "txtKuriireNozeiJutoKin"
        Me.txtKuriireNozeiJutoKin.ReadOnly = True
        Me.txtKuriireNozeiJutoKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriireNozeiJutoKin.Size = New System.Drawing.Size(130, 21)
        Me.txtKuriireNozeiJutoKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireNozeiJutoKin.TabIndex = 0
        Me.txtKuriireNozeiJutoKin.TabStop = False
        Me.txtKuriireNozeiJutoKin.Value = Nothing
        '
        'txtTokiriekiSogaku
        '
        Me.txtTokiriekiSogaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTokiriekiSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiriekiSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtTokiriekiSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTokiriekiSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTokiriekiSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiriekiSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTokiriekiSogaku.Location = New System.Drawing.Point(418, 89)
        Me.txtTokiriekiSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiriekiSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiriekiSogaku.Name = "txtTokiriekiSogaku"
        Me.txtTokiriekiSogaku.ReadOnly = True
        Me.txtTokiriekiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiriekiSogaku.Size = New System.Drawing.Size(130, 21)
        Me.txtTokiriekiSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiriekiSogaku.TabIndex = 0
        Me.txtTokiriekiSogaku.TabStop = False
        Me.txtTokiriekiSogaku.Value = Nothing
        '
        'lblHojinTotalToukiHasseiZei
        '
        Me.lblHojinTotalToukiHasseiZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinTotalToukiHasseiZei.JustifyFull = True
        Me.lblHojinTotalToukiHasseiZei.Location = New System.Drawing.Point(140, 166)
        Me.lblHojinTotalToukiHasseiZei.Name = "lblHojinTotalToukiHasseiZei"
        Me.lblHojinTotalToukiHasseiZei.Size = New System.Drawing.Size(122, 16)
        Me.lblHojinTotalToukiHasseiZei.TabIndex = 137
        Me.lblHojinTotalToukiHasseiZei.Text = "法人税"
        '
        'txtHojinTotalToukiHasseiZei
        '
        Me.txtHojinTotalToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtHojinTotalToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinTotalToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtHojinTotalToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtHojinTotalToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinTotalToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTotalToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinTotalToukiHasseiZei.Location = New System.Drawing.Point(270, 164)
        Me.txtHojinTotalToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinTotalToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinTotalToukiHasseiZei.Name = "txtHojinTotalToukiHasseiZei"
        Me.txtHojinTotalToukiHasseiZei.ReadOnly = True
        Me.txtHojinTotalToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinTotalToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtHojinTotalToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinTotalToukiHasseiZei.TabIndex = 0
        Me.txtHojinTotalToukiHasseiZei.TabStop = False
        Me.txtHojinTotalToukiHasseiZei.Value = Nothing
        '
        'txtDofukenTotalToukiHasseiZei
        '
        Me.txtDofukenTotalToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenTotalToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenTotalToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtDofukenTotalToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtDofukenTotalToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenTotalToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTotalToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenTotalToukiHasseiZei.Location = New System.Drawing.Point(270, 188)
        Me.txtDofukenTotalToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenTotalToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenTotalToukiHasseiZei.Name = "txtDofukenTotalToukiHasseiZei"
        Me.txtDofukenTotalToukiHasseiZei.ReadOnly = True
        Me.txtDofukenTotalToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenTotalToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtDofukenTotalToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenTotalToukiHasseiZei.TabIndex = 0
        Me.txtDofukenTotalToukiHasseiZei.TabStop = False
        Me.txtDofukenTotalToukiHasseiZei.Value = Nothing
        '
        'lblDofukenTotalToukiHasseiZei
        '
        Me.lblDofukenTotalToukiHasseiZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenTotalToukiHasseiZei.JustifyFull = True
        Me.lblDofukenTotalToukiHasseiZei.Location = New System.Drawing.Point(140, 190)
        Me.lblDofukenTotalToukiHasseiZei.Name = "lblDofukenTotalToukiHasseiZei"
        Me.lblDofukenTotalToukiHasseiZei.Size = New System.Drawing.Size(122, 16)
        Me.lblDofukenTotalToukiHasseiZei.TabIndex = 141
        Me.lblDofukenTotalToukiHasseiZei.Text = "道府県民税"
        '
        'lblShichosonTotalToukiHasseiZei
        '
        Me.lblShichosonTotalToukiHasseiZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonTotalToukiHasseiZei.JustifyFull = True
        Me.lblShichosonTotalToukiHasseiZei.Location = New System.Drawing.Point(140, 214)
        Me.lblShichosonTotalToukiHasseiZei.Name = "lblShichosonTotalToukiHasseiZei"
        Me.lblShichosonTotalToukiHasseiZei.Size = New System.Drawing.Size(122, 16)
        Me.lblShichosonTotalToukiHasseiZei.TabIndex = 143
        Me.lblShichosonTotalToukiHasseiZei.Text = "市町村民税"
        '
        'txtShichosonTotalToukiHasseiZei
        '
        Me.txtShichosonTotalToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonTotalToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonTotalToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtShichosonTotalToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtShichosonTotalToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonTotalToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTotalToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShichosonTotalToukiHasseiZei.Location = New System.Drawing.Point(270, 212)
        Me.txtShichosonTotalToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonTotalToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonTotalToukiHasseiZei.Name = "txtShichosonTotalToukiHasseiZei"
        Me.txtShichosonTotalToukiHasseiZei.ReadOnly = True
        Me.txtShichosonTotalToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonTotalToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtShichosonTotalToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonTotalToukiHasseiZei.TabIndex = 0
        Me.txtShichosonTotalToukiHasseiZei.TabStop = False
        Me.txtShichosonTotalToukiHasseiZei.Value = Nothing
        '
        'lblShotokuKingakuSogaku
        '
        Me.lblShotokuKingakuSogaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingakuSogaku.Location = New System.Drawing.Point(27, 48)
        Me.lblShotokuKingakuSogaku.Name = "lblShotokuKingakuSogaku"
        Me.lblShotokuKingakuSogaku.Size = New System.Drawing.Size(125, 32)
        Me.lblShotokuKingakuSogaku.TabIndex = 144
        Me.lblShotokuKingakuSogaku.Text = "納税充当金も含めた当期利益又は欠損金"
        '
        'lblKuriireNozeiJutoKin
        '
        Me.lblKuriireNozeiJutoKin.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireNozeiJutoKin.Location = New System.Drawing.Point(221, 48)
        Me.lblKuriireNozeiJutoKin.Name = "lblKuriireNozeiJutoKin"
        Me.lblKuriireNozeiJutoKin.Size = New System.Drawing.Size(128, 32)
        Me.lblKuriireNozeiJutoKin.TabIndex = 145
        Me.lblKuriireNozeiJutoKin.Text = "損金算入納税充当金(別表五(二)「31」)"
        '
        'lblTokiriekiSogaku
        '
        Me.lblTokiriekiSogaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiriekiSogaku.Location = New System.Drawing.Point(424, 48)
        Me.lblTokiriekiSogaku.Name = "lblTokiriekiSogaku"
        Me.lblTokiriekiSogaku.Size = New System.Drawing.Size(125, 32)
        Me.lblTokiriekiSogaku.TabIndex = 146
        Me.lblTokiriekiSogaku.Text = "当期利益又は欠損金(別表四「1の①」)"
        '
        'lblKigou1
        '
        Me.lblKigou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou1.Location = New System.Drawing.Point(174, 64)
        Me.lblKigou1.Name = "lblKigou1"
        Me.lblKigou1.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou1.TabIndex = 147
        Me.lblKigou1.Text = "－"
        '
        'lblKigou2
        '
        Me.lblKigou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKigou2.Location = New System.Drawing.Point(370, 64)
        Me.lblKigou2.Name = "lblKigou2"
        Me.lblKigou2.Size = New System.Drawing.Size(24, 16)
        Me.lblKigou2.TabIndex = 148
        Me.lblKigou2.Text = "＝"
        '
        'lblUchiwake
        '
        Me.lblUchiwake.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiwake.Location = New System.Drawing.Point(130, 142)
        Me.lblUchiwake.Name = "lblUchiwake"
        Me.lblUchiwake.Size = New System.Drawing.Size(40, 16)
        Me.lblUchiwake.TabIndex = 149
        Me.lblUchiwake.Text = "(内訳)"
        '
        'pnlNouzeiJyutokin
        '
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine15)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblNofusubekiTokubetsuzeigaku)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.txtNofusubekiTokubetsuzeigaku)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.optTotalChkCancel)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.optTotalChkOK)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine12)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine14)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine13)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine9)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine8)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine11)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine10)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblHojinTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.txtHojinTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.txtDofukenTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblDofukenTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblJigyoTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblShichosonTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.txtShichosonTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.txtJigyoTotalToukiHasseiZei)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.JalnorexLine4)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.lblUchiwake)
        Me.pnlNouzeiJyutokin.Controls.Add(Me.btnClose)
        Me.pnlNouzeiJyutokin.Location = New System.Drawing.Point(0, 0)
        Me.pnlNouzeiJyutokin.Name = "pnlNouzeiJyutokin"
        Me.pnlNouzeiJyutokin.Size = New System.Drawing.Size(592, 352)
        Me.pnlNouzeiJyutokin.TabIndex = 150
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(132, 258)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(270, 1)
        Me.JalnorexLine15.TabIndex = 155
        Me.JalnorexLine15.TabStop = False
        '
        'lblNofusubekiTokubetsuzeigaku
        '
        Me.lblNofusubekiTokubetsuzeigaku.BackColorInternal = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.lblNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofusubekiTokubetsuzeigaku.JustifyFull = True
        Me.lblNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(140, 262)
        Me.lblNofusubekiTokubetsuzeigaku.Name = "lblNofusubekiTokubetsuzeigaku"
        Me.lblNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(122, 16)
        Me.lblNofusubekiTokubetsuzeigaku.TabIndex = 154
        Me.lblNofusubekiTokubetsuzeigaku.Text = "地方法人特別税"
        '
        'txtNofusubekiTokubetsuzeigaku
        '
        Me.txtNofusubekiTokubetsuzeigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNofusubekiTokubetsuzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtNofusubekiTokubetsuzeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtNofusubekiTokubetsuzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofusubekiTokubetsuzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofusubekiTokubetsuzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofusubekiTokubetsuzeigaku.Location = New System.Drawing.Point(270, 260)
        Me.txtNofusubekiTokubetsuzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofusubekiTokubetsuzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofusubekiTokubetsuzeigaku.Name = "txtNofusubekiTokubetsuzeigaku"
        Me.txtNofusubekiTokubetsuzeigaku.ReadOnly = True
        Me.txtNofusubekiTokubetsuzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofusubekiTokubetsuzeigaku.Size = New System.Drawing.Size(130, 21)
        Me.txtNofusubekiTokubetsuzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofusubekiTokubetsuzeigaku.TabIndex = 153
        Me.txtNofusubekiTokubetsuzeigaku.TabStop = False
        Me.txtNofusubekiTokubetsuzeigaku.Value = Nothing
        '
        'optTotalChkCancel
        '
        Me.optTotalChkCancel.Location = New System.Drawing.Point(24, 316)
        Me.optTotalChkCancel.Name = "optTotalChkCancel"
        Me.optTotalChkCancel.Size = New System.Drawing.Size(96, 24)
        Me.optTotalChkCancel.TabIndex = 1
        Me.optTotalChkCancel.Text = "含めない"
        '
        'optTotalChkOK
        '
        Me.optTotalChkOK.Location = New System.Drawing.Point(120, 316)
        Me.optTotalChkOK.Name = "optTotalChkOK"
        Me.optTotalChkOK.Size = New System.Drawing.Size(72, 24)
        Me.optTotalChkOK.TabIndex = 2
        Me.optTotalChkOK.Text = "含める"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine12.Location = New System.Drawing.Point(264, 123)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(1, 24)
        Me.JalnorexLine12.TabIndex = 150
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalDown
        Me.JalnorexLine14.Location = New System.Drawing.Point(264, 120)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(6, 14)
        Me.JalnorexLine14.TabIndex = 152
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalUp
        Me.JalnorexLine13.Location = New System.Drawing.Point(258, 120)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(6, 14)
        Me.JalnorexLine13.TabIndex = 151
        Me.JalnorexLine13.TabStop = False
        '
        'lblJigyoTotalToukiHasseiZei
        '
        Me.lblJigyoTotalToukiHasseiZei.BackColorInternal = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.lblJigyoTotalToukiHasseiZei.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTotalToukiHasseiZei.JustifyFull = True
        Me.lblJigyoTotalToukiHasseiZei.Location = New System.Drawing.Point(140, 238)
        Me.lblJigyoTotalToukiHasseiZei.Name = "lblJigyoTotalToukiHasseiZei"
        Me.lblJigyoTotalToukiHasseiZei.Size = New System.Drawing.Size(122, 16)
        Me.lblJigyoTotalToukiHasseiZei.TabIndex = 142
        Me.lblJigyoTotalToukiHasseiZei.Text = "事業税"
        '
        'txtJigyoTotalToukiHasseiZei
        '
        Me.txtJigyoTotalToukiHasseiZei.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtJigyoTotalToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoTotalToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtJigyoTotalToukiHasseiZei.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtJigyoTotalToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoTotalToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTotalToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTotalToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyoTotalToukiHasseiZei.Location = New System.Drawing.Point(270, 236)
        Me.txtJigyoTotalToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTotalToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTotalToukiHasseiZei.Name = "txtJigyoTotalToukiHasseiZei"
        Me.txtJigyoTotalToukiHasseiZei.ReadOnly = True
        Me.txtJigyoTotalToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.None, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTotalToukiHasseiZei.Size = New System.Drawing.Size(130, 21)
        Me.txtJigyoTotalToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTotalToukiHasseiZei.TabIndex = 0
        Me.txtJigyoTotalToukiHasseiZei.TabStop = False
        Me.txtJigyoTotalToukiHasseiZei.Value = Nothing
        '
        'frmHtsNozeiJyutokin
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(8, 15)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(592, 350)
        Me.Controls.Add(Me.lblKigou2)
        Me.Controls.Add(Me.lblKigou1)
        Me.Controls.Add(Me.lblTokiriekiSogaku)
        Me.Controls.Add(Me.lblKuriireNozeiJutoKin)
        Me.Controls.Add(Me.lblShotokuKingakuSogaku)
        Me.Controls.Add(Me.txtTokiriekiSogaku)
        Me.Controls.Add(Me.txtKuriireNozeiJutoKin)
        Me.Controls.Add(Me.txtShotokuKingakuSogaku)
        Me.Controls.Add(Me.JalnorexLine7)
        Me.Controls.Add(Me.JalnorexLine6)
        Me.Controls.Add(Me.JalnorexLine5)
        Me.Controls.Add(Me.JalnorexLine3)
        Me.Controls.Add(Me.JalnorexLine2)
        Me.Controls.Add(Me.JalnorexLine1)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.pnlNouzeiJyutokin)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IsModalDialog = True
        Me.Name = "frmHtsNozeiJyutokin"
        Me.Text = "納税充当金計算結果確認画面"
        CType(Me.txtShotokuKingakuSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireNozeiJutoKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiriekiSogaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHojinTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDofukenTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShichosonTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNouzeiJyutokin.ResumeLayout(False)
        CType(Me.txtNofusubekiTokubetsuzeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoTotalToukiHasseiZei, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
