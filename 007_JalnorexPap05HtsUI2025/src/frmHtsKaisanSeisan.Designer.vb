Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("1.7.0")> _
Partial Class frmHtsKaisanSeisan
    Inherits frmHtsBasicTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblMainTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKaisanSeisanKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.optKaisan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optNormal = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSeisan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.lblKaisanDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.gpbKaisanSeisanKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.gpbKaisanInfo = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKaisanShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKaisanShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKaisanDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2()
        Me.UclHtsHeader2 = New uclHtsHeader()
        Me.gpbKaisanShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.txtKaisanShihonkin2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKaisanShihonShihonJoyokinGassanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKaisanShihonShihonJoyokinGassanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKaisanShihonJoyokinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKaisanShihonJoyokinGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKaisanShihonkin2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKaisanInfo2 = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKaisanDate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKaisanDate2 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2()
        Me.pnlKaisanSeisanKbn.SuspendLayout()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbKaisanSeisanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaisanSeisanKbn.SuspendLayout()
        CType(Me.gpbKaisanInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaisanInfo.SuspendLayout()
        CType(Me.txtKaisanShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKaisanShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaisanShihonkin.SuspendLayout()
        CType(Me.txtKaisanShihonkin2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaisanShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKaisanShihonJoyokinGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKaisanInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKaisanInfo2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 24
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(88, 24)
        Me.lblMainTitle.TabIndex = 60
        Me.lblMainTitle.Text = "解散・清算"
        '
        'pnlKaisanSeisanKbn
        '
        Me.pnlKaisanSeisanKbn.Controls.Add(Me.optKaisan)
        Me.pnlKaisanSeisanKbn.Controls.Add(Me.optNormal)
        Me.pnlKaisanSeisanKbn.Controls.Add(Me.optSeisan)
        Me.pnlKaisanSeisanKbn.Location = New System.Drawing.Point(8, 24)
        Me.pnlKaisanSeisanKbn.Name = "pnlKaisanSeisanKbn"
        Me.pnlKaisanSeisanKbn.Size = New System.Drawing.Size(304, 40)
        Me.pnlKaisanSeisanKbn.TabIndex = 1
        '
        'optKaisan
        '
        Me.optKaisan.Location = New System.Drawing.Point(116, 10)
        Me.optKaisan.Name = "optKaisan"
        Me.optKaisan.Size = New System.Drawing.Size(56, 20)
        Me.optKaisan.TabIndex = 2
        Me.optKaisan.Text = "解散"
        '
        'optNormal
        '
        Me.optNormal.Location = New System.Drawing.Point(24, 10)
        Me.optNormal.Name = "optNormal"
        Me.optNormal.Size = New System.Drawing.Size(80, 20)
        Me.optNormal.TabIndex = 1
        Me.optNormal.Text = "該当なし"
        '
        'optSeisan
        '
        Me.optSeisan.Location = New System.Drawing.Point(208, 10)
        Me.optSeisan.Name = "optSeisan"
        Me.optSeisan.Size = New System.Drawing.Size(56, 20)
        Me.optSeisan.TabIndex = 3
        Me.optSeisan.Text = "清算"
        '
        'lblKaisanDate
        '
        Appearance10.TextHAlignAsString = "Right"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKaisanDate.Appearance = Appearance10
        Me.lblKaisanDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanDate.Location = New System.Drawing.Point(99, 18)
        Me.lblKaisanDate.Name = "lblKaisanDate"
        Me.lblKaisanDate.Size = New System.Drawing.Size(125, 16)
        Me.lblKaisanDate.TabIndex = 0
        Me.lblKaisanDate.Text = "解　散　の　日"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance11.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance11
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 69
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 3)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(718, 68)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'gpbKaisanSeisanKbn
        '
        Me.gpbKaisanSeisanKbn.Controls.Add(Me.pnlKaisanSeisanKbn)
        Me.gpbKaisanSeisanKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaisanSeisanKbn.HeaderAppearance = Appearance1
        Me.gpbKaisanSeisanKbn.Location = New System.Drawing.Point(40, 72)
        Me.gpbKaisanSeisanKbn.Name = "gpbKaisanSeisanKbn"
        Me.gpbKaisanSeisanKbn.Size = New System.Drawing.Size(320, 70)
        Me.gpbKaisanSeisanKbn.TabIndex = 0
        Me.gpbKaisanSeisanKbn.Text = "解散・清算区分"
        '
        'gpbKaisanInfo
        '
        Me.gpbKaisanInfo.Controls.Add(Me.lblKaisanShihonkin)
        Me.gpbKaisanInfo.Controls.Add(Me.txtKaisanShihonkin)
        Me.gpbKaisanInfo.Controls.Add(Me.lblKaisanDate)
        Me.gpbKaisanInfo.Controls.Add(Me.txtKaisanDate)
        Me.gpbKaisanInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaisanInfo.HeaderAppearance = Appearance2
        Me.gpbKaisanInfo.Location = New System.Drawing.Point(40, 160)
        Me.gpbKaisanInfo.Name = "gpbKaisanInfo"
        Me.gpbKaisanInfo.Size = New System.Drawing.Size(440, 80)
        Me.gpbKaisanInfo.TabIndex = 1
        '
        'lblKaisanShihonkin
        '
        Appearance3.TextHAlignAsString = "Right"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonkin.Appearance = Appearance3
        Me.lblKaisanShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonkin.Location = New System.Drawing.Point(24, 50)
        Me.lblKaisanShihonkin.Name = "lblKaisanShihonkin"
        Me.lblKaisanShihonkin.Size = New System.Drawing.Size(200, 16)
        Me.lblKaisanShihonkin.TabIndex = 0
        Me.lblKaisanShihonkin.Text = "解散日現在の資本金等の額"
        '
        'txtKaisanShihonkin
        '
        Me.txtKaisanShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonkin.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ToSpecificValue
        Me.txtKaisanShihonkin.ControlEffect = Global.GrapeCity.Win.Input.ControlEffect.FadeAnimator
        Me.txtKaisanShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaisanShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,###", "", "", "-", "", "0", "")
        Me.txtKaisanShihonkin.Location = New System.Drawing.Point(232, 48)
        Me.txtKaisanShihonkin.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKaisanShihonkin.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKaisanShihonkin.Name = "txtKaisanShihonkin"
        Me.txtKaisanShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisanShihonkin.Size = New System.Drawing.Size(152, 20)
        Me.txtKaisanShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin.TabIndex = 5
        Me.txtKaisanShihonkin.Value = Nothing
        '
        'txtKaisanDate
        '
        Me.txtKaisanDate.Day = 0
        Me.txtKaisanDate.DefaultValue = New Date(CType(0, Long))
        Me.txtKaisanDate.Era = "令和"
        Me.txtKaisanDate.EraNumber = 5
        Me.txtKaisanDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtKaisanDate.EraSetting = True
        Me.txtKaisanDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKaisanDate.Location = New System.Drawing.Point(232, 16)
        Me.txtKaisanDate.Month = 0
        Me.txtKaisanDate.Name = "txtKaisanDate"
        Me.txtKaisanDate.Size = New System.Drawing.Size(190, 20)
        Me.txtKaisanDate.TabIndex = 4
        Me.txtKaisanDate.Value = New Date(CType(0, Long))
        Me.txtKaisanDate.Year = 0
        '
        'UclHtsHeader2
        '
        Me.UclHtsHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader2.Location = New System.Drawing.Point(712, 0)
        Me.UclHtsHeader2.Name = "UclHtsHeader2"
        Me.UclHtsHeader2.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader2.TabIndex = 104
        Me.UclHtsHeader2.TabStop = False
        '
        'gpbKaisanShihonkin
        '
        Me.gpbKaisanShihonkin.Controls.Add(Me.txtKaisanShihonkin2)
        Me.gpbKaisanShihonkin.Controls.Add(Me.txtKaisanShihonShihonJoyokinGassanGaku)
        Me.gpbKaisanShihonkin.Controls.Add(Me.lblKaisanShihonShihonJoyokinGassanGaku)
        Me.gpbKaisanShihonkin.Controls.Add(Me.txtKaisanShihonJoyokinGaku)
        Me.gpbKaisanShihonkin.Controls.Add(Me.lblKaisanShihonJoyokinGaku)
        Me.gpbKaisanShihonkin.Controls.Add(Me.lblKaisanShihonkin2)
        Me.gpbKaisanShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaisanShihonkin.HeaderAppearance = Appearance4
        Me.gpbKaisanShihonkin.Location = New System.Drawing.Point(17, 45)
        Me.gpbKaisanShihonkin.Name = "gpbKaisanShihonkin"
        Me.gpbKaisanShihonkin.Size = New System.Drawing.Size(325, 125)
        Me.gpbKaisanShihonkin.TabIndex = 107
        Me.gpbKaisanShihonkin.Text = "解散日現在の額"
        '
        'txtKaisanShihonkin2
        '
        Me.txtKaisanShihonkin2.BackColor = System.Drawing.Color.White
        Me.txtKaisanShihonkin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonkin2.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ToSpecificValue
        Me.txtKaisanShihonkin2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaisanShihonkin2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKaisanShihonkin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonkin2.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisanShihonkin2.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonkin2.Location = New System.Drawing.Point(151, 28)
        Me.txtKaisanShihonkin2.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKaisanShihonkin2.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKaisanShihonkin2.Name = "txtKaisanShihonkin2"
        Me.txtKaisanShihonkin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisanShihonkin2.Size = New System.Drawing.Size(150, 20)
        Me.txtKaisanShihonkin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin2.TabIndex = 5
        Me.txtKaisanShihonkin2.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaisanShihonkin2.Value = Nothing
        '
        'txtKaisanShihonShihonJoyokinGassanGaku
        '
        Me.txtKaisanShihonShihonJoyokinGassanGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ToSpecificValue
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(151, 90)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Name = "txtKaisanShihonShihonJoyokinGassanGaku"
        Me.txtKaisanShihonShihonJoyokinGassanGaku.ReadOnly = True
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(150, 20)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabIndex = 7
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TabStop = False
        Me.txtKaisanShihonShihonJoyokinGassanGaku.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaisanShihonShihonJoyokinGassanGaku.Value = Nothing
        '
        'lblKaisanShihonShihonJoyokinGassanGaku
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Appearance = Appearance5
        Me.lblKaisanShihonShihonJoyokinGassanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonShihonJoyokinGassanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Location = New System.Drawing.Point(32, 90)
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Name = "lblKaisanShihonShihonJoyokinGassanGaku"
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Size = New System.Drawing.Size(120, 20)
        Me.lblKaisanShihonShihonJoyokinGassanGaku.TabIndex = 1730
        Me.lblKaisanShihonShihonJoyokinGassanGaku.Text = "合算額"
        '
        'txtKaisanShihonJoyokinGaku
        '
        Me.txtKaisanShihonJoyokinGaku.BackColor = System.Drawing.Color.White
        Me.txtKaisanShihonJoyokinGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonJoyokinGaku.ClearAction = Global.GrapeCity.Win.Input.ClearAction.ToSpecificValue
        Me.txtKaisanShihonJoyokinGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKaisanShihonJoyokinGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKaisanShihonJoyokinGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonJoyokinGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonJoyokinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaisanShihonJoyokinGaku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonJoyokinGaku.Location = New System.Drawing.Point(151, 59)
        Me.txtKaisanShihonJoyokinGaku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtKaisanShihonJoyokinGaku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtKaisanShihonJoyokinGaku.Name = "txtKaisanShihonJoyokinGaku"
        Me.txtKaisanShihonJoyokinGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.PreviousControl, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaisanShihonJoyokinGaku.Size = New System.Drawing.Size(150, 20)
        Me.txtKaisanShihonJoyokinGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(GrapeCity.Win.Input.ButtonPosition.Right, GrapeCity.Win.Input.ButtonPosition), False, CType(GrapeCity.Win.Input.Visibility.Automatic, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonJoyokinGaku.TabIndex = 6
        Me.txtKaisanShihonJoyokinGaku.TextVAlign = Global.GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKaisanShihonJoyokinGaku.Value = Nothing
        '
        'lblKaisanShihonJoyokinGaku
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonJoyokinGaku.Appearance = Appearance6
        Me.lblKaisanShihonJoyokinGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonJoyokinGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonJoyokinGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonJoyokinGaku.Location = New System.Drawing.Point(32, 59)
        Me.lblKaisanShihonJoyokinGaku.Name = "lblKaisanShihonJoyokinGaku"
        Me.lblKaisanShihonJoyokinGaku.Size = New System.Drawing.Size(120, 20)
        Me.lblKaisanShihonJoyokinGaku.TabIndex = 1727
        Me.lblKaisanShihonJoyokinGaku.Text = "資本剰余金の額"
        '
        'lblKaisanShihonkin2
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKaisanShihonkin2.Appearance = Appearance7
        Me.lblKaisanShihonkin2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKaisanShihonkin2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKaisanShihonkin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanShihonkin2.Location = New System.Drawing.Point(32, 28)
        Me.lblKaisanShihonkin2.Name = "lblKaisanShihonkin2"
        Me.lblKaisanShihonkin2.Size = New System.Drawing.Size(120, 20)
        Me.lblKaisanShihonkin2.TabIndex = 1725
        Me.lblKaisanShihonkin2.Text = "資本金の額"
        '
        'gpbKaisanInfo2
        '
        Me.gpbKaisanInfo2.Controls.Add(Me.lblKaisanDate2)
        Me.gpbKaisanInfo2.Controls.Add(Me.gpbKaisanShihonkin)
        Me.gpbKaisanInfo2.Controls.Add(Me.txtKaisanDate2)
        Me.gpbKaisanInfo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKaisanInfo2.HeaderAppearance = Appearance8
        Me.gpbKaisanInfo2.Location = New System.Drawing.Point(40, 160)
        Me.gpbKaisanInfo2.Name = "gpbKaisanInfo2"
        Me.gpbKaisanInfo2.Size = New System.Drawing.Size(359, 185)
        Me.gpbKaisanInfo2.TabIndex = 2
        '
        'lblKaisanDate2
        '
        Appearance9.TextHAlignAsString = "Right"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKaisanDate2.Appearance = Appearance9
        Me.lblKaisanDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaisanDate2.Location = New System.Drawing.Point(3, 18)
        Me.lblKaisanDate2.Name = "lblKaisanDate2"
        Me.lblKaisanDate2.Size = New System.Drawing.Size(125, 16)
        Me.lblKaisanDate2.TabIndex = 0
        Me.lblKaisanDate2.Text = "解　散　の　日"
        '
        'txtKaisanDate2
        '
        Me.txtKaisanDate2.Day = 0
        Me.txtKaisanDate2.DefaultValue = New Date(CType(0, Long))
        Me.txtKaisanDate2.Era = "令和"
        Me.txtKaisanDate2.EraNumber = 5
        Me.txtKaisanDate2.EraRangeDate = New Date(CType(0, Long))
        Me.txtKaisanDate2.EraSetting = True
        Me.txtKaisanDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtKaisanDate2.Location = New System.Drawing.Point(135, 16)
        Me.txtKaisanDate2.Month = 0
        Me.txtKaisanDate2.Name = "txtKaisanDate2"
        Me.txtKaisanDate2.Size = New System.Drawing.Size(190, 20)
        Me.txtKaisanDate2.TabIndex = 4
        Me.txtKaisanDate2.Value = New Date(CType(0, Long))
        Me.txtKaisanDate2.Year = 0
        '
        'frmHtsKaisanSeisan
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbKaisanInfo2)
        Me.Controls.Add(Me.UclHtsHeader2)
        Me.Controls.Add(Me.gpbKaisanInfo)
        Me.Controls.Add(Me.gpbKaisanSeisanKbn)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Name = "frmHtsKaisanSeisan"
        Me.Controls.SetChildIndex(Me.lblMainTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbKaisanSeisanKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbKaisanInfo, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader2, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.gpbKaisanInfo2, 0)
        Me.pnlKaisanSeisanKbn.ResumeLayout(False)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbKaisanSeisanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaisanSeisanKbn.ResumeLayout(False)
        CType(Me.gpbKaisanInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaisanInfo.ResumeLayout(False)
        CType(Me.txtKaisanShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKaisanShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaisanShihonkin.ResumeLayout(False)
        CType(Me.txtKaisanShihonkin2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisanShihonShihonJoyokinGassanGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKaisanShihonJoyokinGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKaisanInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKaisanInfo2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblMainTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKaisan As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optNormal As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optSeisan As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbKaisanSeisanKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKaisanDate As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKaisanInfo As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtKaisanShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaisanShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlKaisanSeisanKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents txtKaisanDate As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents UclHtsHeader2 As uclHtsHeader
    Friend WithEvents gpbKaisanShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtKaisanShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaisanShihonShihonJoyokinGassanGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKaisanShihonJoyokinGaku As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblKaisanShihonJoyokinGaku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKaisanShihonkin2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKaisanShihonkin2 As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents gpbKaisanInfo2 As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKaisanDate2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtKaisanDate2 As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
End Class
End Namespace
