Partial Class frmHtsTekiyogakumeisaiInput
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents btnAffirmation As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSozeiJokoSelect As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTeishutsuKbn As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optTeishutsuKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optTeishutsuKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblGyoshuNumber As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtGyoshuNumber As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblJigyoShumokuName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoShumokuName As Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlMeisai As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents dgdTekiyogakumeisai As Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents pnlTeishutsuKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents uclBaseHeader As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents uclBaseStatusBar As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    Friend WithEvents pnlKyotsu As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents uclHtsHeader As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents txtGyoshuNumberDisplay As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim CustomToolTipInfo1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsTekiyogakumeisaiInput))
        Me.uclBaseFunction = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl()
        Me.uclBaseStatusBar = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.uclBaseHeader = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl()
        Me.btnAffirmation = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblSozeiJokoSelect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTeishutsuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKyotsu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.pnlTeishutsuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optTeishutsuKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optTeishutsuKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.txtJigyoShumokuName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblJigyoShumokuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtGyoshuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblGyoshuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdTekiyogakumeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.uclHtsHeader = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
        Me.txtGyoshuNumberDisplay = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlKyotsu.SuspendLayout()
        Me.pnlTeishutsuKbn.SuspendLayout()
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGyoshuNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGyoshuNumberDisplay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMeisai.SuspendLayout()
        CType(Me.dgdTekiyogakumeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "確認へ"
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.F5Enabled = False
        Me.uclBaseFunction.F7Enabled = False
        Me.uclBaseFunction.F8Enabled = False
        Me.uclBaseFunction.F9KeyText = "ﾌﾟﾚﾋﾞｭｰ"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 636)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.SF8Enabled = False
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 1201
        Me.uclBaseFunction.TabStop = False
        '
        'uclBaseStatusBar
        '
        Me.uclBaseStatusBar.Location = New System.Drawing.Point(0, 674)
        Me.uclBaseStatusBar.Name = "uclBaseStatusBar"
        Me.uclBaseStatusBar.Size = New System.Drawing.Size(1016, 22)
        Me.uclBaseStatusBar.StatusPanelLoad = ""
        Me.uclBaseStatusBar.TabIndex = 1200
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance4
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.TabIndex = 1199
        Me.gpbKoteiGuide.UseMnemonic = False
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(881, 69)
        Me.lblKoteiGuide.TabIndex = 126
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'uclBaseHeader
        '
        Me.uclBaseHeader.ActiveSubSystem = ""
        Me.uclBaseHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclBaseHeader.BackColor = System.Drawing.Color.White
        Me.uclBaseHeader.ColumnColor = System.Drawing.Color.White
        Me.uclBaseHeader.IsKanendo = False
        Me.uclBaseHeader.KanendoImage = Nothing
        Me.uclBaseHeader.KomonKubun = 1
        Me.uclBaseHeader.KomonName = ""
        Me.uclBaseHeader.KomonNumber = ""
        Me.uclBaseHeader.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclBaseHeader.Location = New System.Drawing.Point(0, 0)
        Me.uclBaseHeader.Name = "uclBaseHeader"
        Me.uclBaseHeader.NendoFrom = ""
        Me.uclBaseHeader.NendoTo = ""
        Me.uclBaseHeader.Size = New System.Drawing.Size(1016, 36)
        Me.uclBaseHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclBaseHeader.TabIndex = 1202
        Me.uclBaseHeader.TabStop = False
        '
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(904, 584)
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 8
        Me.btnAffirmation.Text = "確認"
        Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblTitle
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle.Appearance = appearance1
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(32, 56)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(112, 16)
        Me.lblTitle.TabIndex = 1217
        Me.lblTitle.Text = "適用額明細書"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Frame
        Me.JalnorexLine5.LineWidth = 2
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(926, 46)
        Me.JalnorexLine5.TabIndex = 1218
        Me.JalnorexLine5.TabStop = False
        '
        'lblSozeiJokoSelect
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblSozeiJokoSelect.Appearance = appearance3
        Me.lblSozeiJokoSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiJokoSelect.Location = New System.Drawing.Point(88, 527)
        Me.lblSozeiJokoSelect.Name = "lblSozeiJokoSelect"
        Me.lblSozeiJokoSelect.Size = New System.Drawing.Size(632, 16)
        Me.lblSozeiJokoSelect.TabIndex = 1220
        Me.lblSozeiJokoSelect.Text = "※租税特別措置法の入力は、「F2 租税条項」ボタンより該当条項を選択してください。"
        '
        'lblTeishutsuKbn
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTeishutsuKbn.Appearance = appearance2
        Me.lblTeishutsuKbn.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTeishutsuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTeishutsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuKbn.JustifyFull = True
        Me.lblTeishutsuKbn.JustifyPaddingLeft = 5
        Me.lblTeishutsuKbn.JustifyPaddingRight = 5
        Me.lblTeishutsuKbn.Location = New System.Drawing.Point(1, 1)
        Me.lblTeishutsuKbn.Name = "lblTeishutsuKbn"
        Me.lblTeishutsuKbn.Size = New System.Drawing.Size(100, 44)
        Me.lblTeishutsuKbn.TabIndex = 1221
        Me.lblTeishutsuKbn.Text = "提出区分"
        '
        'pnlKyotsu
        '
        Me.pnlKyotsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlKyotsu.Controls.Add(Me.txtGyoshuNumberDisplay)
        Me.pnlKyotsu.Controls.Add(Me.pnlTeishutsuKbn)
        Me.pnlKyotsu.Controls.Add(Me.txtJigyoShumokuName)
        Me.pnlKyotsu.Controls.Add(Me.lblJigyoShumokuName)
        Me.pnlKyotsu.Controls.Add(Me.txtGyoshuNumber)
        Me.pnlKyotsu.Controls.Add(Me.lblGyoshuNumber)
        Me.pnlKyotsu.Controls.Add(Me.lblTeishutsuKbn)
        Me.pnlKyotsu.Controls.Add(Me.JalnorexLine5)
        Me.pnlKyotsu.Location = New System.Drawing.Point(48, 96)
        Me.pnlKyotsu.Name = "pnlKyotsu"
        Me.pnlKyotsu.Size = New System.Drawing.Size(930, 49)
        Me.pnlKyotsu.TabIndex = 0
        '
        'pnlTeishutsuKbn
        '
        Me.pnlTeishutsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTeishutsuKbn.Controls.Add(Me.optTeishutsuKbn0)
        Me.pnlTeishutsuKbn.Controls.Add(Me.optTeishutsuKbn1)
        Me.pnlTeishutsuKbn.Location = New System.Drawing.Point(101, 2)
        Me.pnlTeishutsuKbn.Name = "pnlTeishutsuKbn"
        Me.pnlTeishutsuKbn.Size = New System.Drawing.Size(208, 42)
        Me.pnlTeishutsuKbn.TabIndex = 1
        '
        'optTeishutsuKbn0
        '
        Me.optTeishutsuKbn0.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTeishutsuKbn0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeishutsuKbn0.Location = New System.Drawing.Point(7, 1)
        Me.optTeishutsuKbn0.Name = "optTeishutsuKbn0"
        Me.optTeishutsuKbn0.Size = New System.Drawing.Size(107, 42)
        Me.optTeishutsuKbn0.TabIndex = 2
        Me.optTeishutsuKbn0.TabStop = True
        Me.optTeishutsuKbn0.Text = "当初提出分"
        Me.optTeishutsuKbn0.UseVisualStyleBackColor = False
        '
        'optTeishutsuKbn1
        '
        Me.optTeishutsuKbn1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTeishutsuKbn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeishutsuKbn1.Location = New System.Drawing.Point(114, 1)
        Me.optTeishutsuKbn1.Name = "optTeishutsuKbn1"
        Me.optTeishutsuKbn1.Size = New System.Drawing.Size(88, 42)
        Me.optTeishutsuKbn1.TabIndex = 3
        Me.optTeishutsuKbn1.Text = "再提出分"
        Me.optTeishutsuKbn1.UseVisualStyleBackColor = False
        '
        'txtJigyoShumokuName
        '
        Me.txtJigyoShumokuName.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtJigyoShumokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShumokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoShumokuName.Location = New System.Drawing.Point(416, 13)
        Me.txtJigyoShumokuName.MaxLength = 60
        Me.txtJigyoShumokuName.Name = "txtJigyoShumokuName"
        Me.txtJigyoShumokuName.ReadOnly = True
        Me.txtJigyoShumokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoShumokuName.Size = New System.Drawing.Size(355, 20)
        Me.txtJigyoShumokuName.TabIndex = 4
        Me.txtJigyoShumokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoShumokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblJigyoShumokuName
        '
        appearance5.TextVAlignAsString = "Middle"
        Me.lblJigyoShumokuName.Appearance = appearance5
        Me.lblJigyoShumokuName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShumokuName.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoShumokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoShumokuName.JustifyFull = True
        Me.lblJigyoShumokuName.JustifyPaddingLeft = 5
        Me.lblJigyoShumokuName.JustifyPaddingRight = 5
        Me.lblJigyoShumokuName.Location = New System.Drawing.Point(309, 1)
        Me.lblJigyoShumokuName.Name = "lblJigyoShumokuName"
        Me.lblJigyoShumokuName.Size = New System.Drawing.Size(100, 44)
        Me.lblJigyoShumokuName.TabIndex = 1227
        Me.lblJigyoShumokuName.Text = "事業種目"
        '
        'txtGyoshuNumber
        '
        Me.txtGyoshuNumber.BackColor = System.Drawing.Color.LemonChiffon
        Me.txtGyoshuNumber.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGyoshuNumber.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtGyoshuNumber.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "", "", "", "")
        Me.txtGyoshuNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGyoshuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoshuNumber.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtGyoshuNumber.Location = New System.Drawing.Point(883, 13)
        Me.txtGyoshuNumber.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGyoshuNumber.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGyoshuNumber.Name = "txtGyoshuNumber"
        Me.txtGyoshuNumber.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtGyoshuNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtGyoshuNumber.Size = New System.Drawing.Size(12, 20)
        Me.txtGyoshuNumber.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGyoshuNumber.TabIndex = 5
        Me.txtGyoshuNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGyoshuNumber.Value = Nothing
        '
        'txtGyoshuNumberDisplay
        '
        Me.txtGyoshuNumberDisplay.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGyoshuNumberDisplay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGyoshuNumberDisplay.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyValue
        Me.txtGyoshuNumberDisplay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGyoshuNumberDisplay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("00", "", "", "", "", "", "")
        Me.txtGyoshuNumberDisplay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGyoshuNumberDisplay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoshuNumberDisplay.Format = New GrapeCity.Win.Input.NumberFormat("00", "", "", "", "", "", "")
        Me.txtGyoshuNumberDisplay.Location = New System.Drawing.Point(894, 13)
        Me.txtGyoshuNumberDisplay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtGyoshuNumberDisplay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGyoshuNumberDisplay.Name = "txtGyoshuNumberDisplay"
        Me.txtGyoshuNumberDisplay.NegativeColor = System.Drawing.SystemColors.WindowText
        Me.txtGyoshuNumberDisplay.ReadOnly = True
        Me.txtGyoshuNumberDisplay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtGyoshuNumberDisplay.Size = New System.Drawing.Size(24, 20)
        Me.txtGyoshuNumberDisplay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtGyoshuNumberDisplay.TabIndex = 6
        Me.txtGyoshuNumberDisplay.TabStop = False
        Me.txtGyoshuNumberDisplay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGyoshuNumberDisplay.Value = Nothing
        '
        'lblGyoshuNumber
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblGyoshuNumber.Appearance = appearance6
        Me.lblGyoshuNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGyoshuNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGyoshuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoshuNumber.JustifyFull = True
        Me.lblGyoshuNumber.JustifyPaddingLeft = 5
        Me.lblGyoshuNumber.JustifyPaddingRight = 5
        Me.lblGyoshuNumber.Location = New System.Drawing.Point(778, 1)
        Me.lblGyoshuNumber.Name = "lblGyoshuNumber"
        Me.lblGyoshuNumber.Size = New System.Drawing.Size(100, 44)
        Me.lblGyoshuNumber.TabIndex = 1224
        Me.lblGyoshuNumber.Text = "業種番号"
        '
        'pnlMeisai
        '
        Me.pnlMeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine4)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine2)
        Me.pnlMeisai.Controls.Add(Me.dgdTekiyogakumeisai)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine1)
        Me.pnlMeisai.Controls.Add(Me.JalnorexLine3)
        Me.pnlMeisai.Location = New System.Drawing.Point(48, 160)
        Me.pnlMeisai.Name = "pnlMeisai"
        Me.pnlMeisai.Size = New System.Drawing.Size(927, 351)
        Me.pnlMeisai.TabIndex = 6
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine4.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleVertical
        Me.JalnorexLine4.LineWidth = 2
        Me.JalnorexLine4.Location = New System.Drawing.Point(925, 2)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(2, 347)
        Me.JalnorexLine4.TabIndex = 1197
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleHorizontal
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(2, 349)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(925, 2)
        Me.JalnorexLine2.TabIndex = 1200
        Me.JalnorexLine2.TabStop = False
        '
        'dgdTekiyogakumeisai
        '
        Me.dgdTekiyogakumeisai.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgdTekiyogakumeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdTekiyogakumeisai.CustomToolTipInfo = CustomToolTipInfo1
        Me.dgdTekiyogakumeisai.Data = CType(resources.GetObject("dgdTekiyogakumeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdTekiyogakumeisai.EditType = GrapeCity.Win.ElTabelle.EditType.MultiCell
        Me.dgdTekiyogakumeisai.ExitOnArrows = True
        Me.dgdTekiyogakumeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.Large
        Me.dgdTekiyogakumeisai.HighlightEditText = True
        Me.dgdTekiyogakumeisai.KeepHighlighted = False
        Me.dgdTekiyogakumeisai.Location = New System.Drawing.Point(1, 1)
        Me.dgdTekiyogakumeisai.MaxMRows = 5
        Me.dgdTekiyogakumeisai.Name = "dgdTekiyogakumeisai"
        Me.dgdTekiyogakumeisai.RowFooters.MaxMFooters = 5
        Me.dgdTekiyogakumeisai.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.None
        Me.dgdTekiyogakumeisai.RowHeaders.MaxMHeaders = 5
        Me.dgdTekiyogakumeisai.SelectableArea = GrapeCity.Win.ElTabelle.SelectableArea.AllCell
        Me.dgdTekiyogakumeisai.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.MultipleRange
        Me.dgdTekiyogakumeisai.Size = New System.Drawing.Size(925, 349)
        Me.dgdTekiyogakumeisai.TabIndex = 7
        Me.dgdTekiyogakumeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleHorizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(925, 2)
        Me.JalnorexLine1.TabIndex = 1192
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine3.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.SingleVertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 351)
        Me.JalnorexLine3.TabIndex = 1195
        Me.JalnorexLine3.TabStop = False
        '
        'uclHtsHeader
        '
        Me.uclHtsHeader.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclHtsHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHtsHeader.Location = New System.Drawing.Point(855, 38)
        Me.uclHtsHeader.Name = "uclHtsHeader"
        Me.uclHtsHeader.Size = New System.Drawing.Size(160, 26)
        Me.uclHtsHeader.TabIndex = 1203
        Me.uclHtsHeader.TabStop = False
        '
        'frmHtsTekiyogakumeisaiInput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlMeisai)
        Me.Controls.Add(Me.pnlKyotsu)
        Me.Controls.Add(Me.lblSozeiJokoSelect)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.uclHtsHeader)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.uclBaseStatusBar)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.FormID = "frmHtsTekiyogakumeisaiInput"
        Me.HelpID = "frmHtsTekiyogakumeisaiInput"
        Me.Name = "frmHtsTekiyogakumeisaiInput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "適用額明細書"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlKyotsu.ResumeLayout(False)
        CType(Me.txtGyoshuNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTeishutsuKbn.ResumeLayout(False)
        CType(Me.txtJigyoShumokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGyoshuNumberDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMeisai.ResumeLayout(False)
        CType(Me.dgdTekiyogakumeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
