Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsGskInyo
    Inherits FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    '変更するには、Windows フォーム デザイナーを使用してください。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclBaseHeader = New Framework.UI.JalnorexHeaderControl()
        Me.staJigyoshoInfoInyo = New Framework.UI.JalnorexStatusBar()
        Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.cboBeppyo16x07NotIko = New Framework.UI.JalnorexRadioButton()
        Me.cboBeppyo16x07Iko = New Framework.UI.JalnorexRadioButton()
        Me.cboBeppyo16x08NotIko = New Framework.UI.JalnorexRadioButton()
        Me.cboBeppyo16x08Iko = New Framework.UI.JalnorexRadioButton()
        Me.cboBeppyo16x04NotIko = New Framework.UI.JalnorexRadioButton()
        Me.cboBeppyo16x04Iko = New Framework.UI.JalnorexRadioButton()
        Me.gpbHaniSelect = New Framework.UI.JalnorexGroupBox()
        Me.JalnorexLabel1 = New Framework.UI.JalnorexLabel()
        Me.txtHaniTo = New Framework.UI.JalnorexDateTimeEditor2()
        Me.lblHaniFrom = New Framework.UI.JalnorexLabel()
        Me.grbB16InyoStyle = New Framework.UI.JalnorexGroupBox()
        Me.optTotalKindAndSpecialShisan = New Framework.UI.JalnorexRadioButton()
        Me.optTotalKindAndPeriod = New Framework.UI.JalnorexRadioButton()
        Me.optTotalKind = New Framework.UI.JalnorexRadioButton()
        Me.optMeisai = New Framework.UI.JalnorexRadioButton()
        Me.lblB16InyoStyle = New Framework.UI.JalnorexLabel()
        Me.gpbDataInyo = New Framework.UI.JalnorexGroupBox()
        Me.pnlKurinobeIchijiInyoKbn = New Framework.UI.JalnorexPanel()
        Me.optKurinobeIchijiInyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKurinobeIchijiInyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblKurinobeIchijiInyoKbn = New Framework.UI.JalnorexLabel()
        Me.pnlKurinobeKintoInyoKbn = New Framework.UI.JalnorexPanel()
        Me.optKurinobeKintoInyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optKurinobeKintoInyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblKurinobeKintoInyoKbn = New Framework.UI.JalnorexLabel()
        Me.pnlTeiritsuShisanInyoKbn = New Framework.UI.JalnorexPanel()
        Me.optTeiritsuShisanInyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTeiritsuShisanInyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblTeiritsuShisanInyoKbn = New Framework.UI.JalnorexLabel()
        Me.pnlTeigakuShisanInyoKbn = New Framework.UI.JalnorexPanel()
        Me.optTeigakuShisanInyoKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optTeigakuShisanInyoKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.lblTeigakuShisanInyoKbn = New Framework.UI.JalnorexLabel()
        Me.gpbBeppyo16x08 = New Framework.UI.JalnorexGroupBox()
        Me.lblIkkatsuShisanInyoKbn = New Framework.UI.JalnorexLabel()
        Me.gpbBeppyo16x07 = New Framework.UI.JalnorexGroupBox()
        Me.lblShogakuShisanInyoKbn = New Framework.UI.JalnorexLabel()
        Me.lblKurinobeInyoKbn = New Framework.UI.JalnorexLabel()
        Me.gpbBeppyo16x04 = New Framework.UI.JalnorexGroupBox()
        Me.lblLeaseShisanInyoKbn = New Framework.UI.JalnorexLabel()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbHaniSelect, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHaniSelect.SuspendLayout()
        CType(Me.grbB16InyoStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbB16InyoStyle.SuspendLayout()
        CType(Me.gpbDataInyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbDataInyo.SuspendLayout()
        Me.pnlKurinobeIchijiInyoKbn.SuspendLayout()
        Me.pnlKurinobeKintoInyoKbn.SuspendLayout()
        Me.pnlTeiritsuShisanInyoKbn.SuspendLayout()
        Me.pnlTeigakuShisanInyoKbn.SuspendLayout()
        CType(Me.gpbBeppyo16x08, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBeppyo16x08.SuspendLayout()
        CType(Me.gpbBeppyo16x07, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBeppyo16x07.SuspendLayout()
        CType(Me.gpbBeppyo16x04, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbBeppyo16x04.SuspendLayout()
        Me.SuspendLayout()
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
        Me.uclBaseHeader.TabIndex = 0
        Me.uclBaseHeader.TabStop = False
        '
        'staJigyoshoInfoInyo
        '
        Me.staJigyoshoInfoInyo.Location = New System.Drawing.Point(0, 680)
        Me.staJigyoshoInfoInyo.Name = "staJigyoshoInfoInyo"
        Me.staJigyoshoInfoInyo.Size = New System.Drawing.Size(1016, 16)
        Me.staJigyoshoInfoInyo.StatusPanelLoad = ""
        Me.staJigyoshoInfoInyo.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "引用開始"
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 642)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 2
        Me.uclBaseFunction.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance97.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance97
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.TabIndex = 1189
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
        'cboBeppyo16x07NotIko
        '
        Me.cboBeppyo16x07NotIko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x07NotIko.Location = New System.Drawing.Point(136, 0)
        Me.cboBeppyo16x07NotIko.Name = "cboBeppyo16x07NotIko"
        Me.cboBeppyo16x07NotIko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x07NotIko.TabIndex = 1
        Me.cboBeppyo16x07NotIko.Text = "しない"
        '
        'cboBeppyo16x07Iko
        '
        Me.cboBeppyo16x07Iko.Checked = True
        Me.cboBeppyo16x07Iko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x07Iko.Location = New System.Drawing.Point(226, 0)
        Me.cboBeppyo16x07Iko.Name = "cboBeppyo16x07Iko"
        Me.cboBeppyo16x07Iko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x07Iko.TabIndex = 0
        Me.cboBeppyo16x07Iko.TabStop = True
        Me.cboBeppyo16x07Iko.Text = "する"
        '
        'cboBeppyo16x08NotIko
        '
        Me.cboBeppyo16x08NotIko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x08NotIko.Location = New System.Drawing.Point(136, 0)
        Me.cboBeppyo16x08NotIko.Name = "cboBeppyo16x08NotIko"
        Me.cboBeppyo16x08NotIko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x08NotIko.TabIndex = 1
        Me.cboBeppyo16x08NotIko.Text = "しない"
        '
        'cboBeppyo16x08Iko
        '
        Me.cboBeppyo16x08Iko.Checked = True
        Me.cboBeppyo16x08Iko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x08Iko.Location = New System.Drawing.Point(226, 0)
        Me.cboBeppyo16x08Iko.Name = "cboBeppyo16x08Iko"
        Me.cboBeppyo16x08Iko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x08Iko.TabIndex = 0
        Me.cboBeppyo16x08Iko.TabStop = True
        Me.cboBeppyo16x08Iko.Text = "する"
        '
        'cboBeppyo16x04NotIko
        '
        Me.cboBeppyo16x04NotIko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x04NotIko.Location = New System.Drawing.Point(136, 2)
        Me.cboBeppyo16x04NotIko.Name = "cboBeppyo16x04NotIko"
        Me.cboBeppyo16x04NotIko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x04NotIko.TabIndex = 1
        Me.cboBeppyo16x04NotIko.Text = "しない"
        '
        'cboBeppyo16x04Iko
        '
        Me.cboBeppyo16x04Iko.Checked = True
        Me.cboBeppyo16x04Iko.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboBeppyo16x04Iko.Location = New System.Drawing.Point(226, 2)
        Me.cboBeppyo16x04Iko.Name = "cboBeppyo16x04Iko"
        Me.cboBeppyo16x04Iko.Size = New System.Drawing.Size(90, 24)
        Me.cboBeppyo16x04Iko.TabIndex = 0
        Me.cboBeppyo16x04Iko.TabStop = True
        Me.cboBeppyo16x04Iko.Text = "する"
        '
        'gpbHaniSelect
        '
        Me.gpbHaniSelect.Controls.Add(Me.JalnorexLabel1)
        Me.gpbHaniSelect.Controls.Add(Me.txtHaniTo)
        Me.gpbHaniSelect.Controls.Add(Me.lblHaniFrom)
        Me.gpbHaniSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance98.ForeColor = System.Drawing.Color.Blue
        Me.gpbHaniSelect.HeaderAppearance = Appearance98
        Me.gpbHaniSelect.Location = New System.Drawing.Point(44, 272)
        Me.gpbHaniSelect.Name = "gpbHaniSelect"
        Me.gpbHaniSelect.Size = New System.Drawing.Size(436, 72)
        Me.gpbHaniSelect.TabIndex = 1
        Me.gpbHaniSelect.Text = "引用期間の設定"
        '
        'JalnorexLabel1
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.JalnorexLabel1.Appearance = Appearance44
        Me.JalnorexLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(192, 32)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(16, 21)
        Me.JalnorexLabel1.TabIndex = 10
        Me.JalnorexLabel1.Text = "～"
        '
        'txtHaniTo
        '
        Me.txtHaniTo.Day = 0
        Me.txtHaniTo.DefaultValue = New Date(CType(0, Long))
        Me.txtHaniTo.Era = "令和"
        Me.txtHaniTo.EraNumber = 5
        Me.txtHaniTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtHaniTo.EraSetting = True
        Me.txtHaniTo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHaniTo.Location = New System.Drawing.Point(224, 32)
        Me.txtHaniTo.Month = 0
        Me.txtHaniTo.Name = "txtHaniTo"
        Me.txtHaniTo.Size = New System.Drawing.Size(190, 20)
        Me.txtHaniTo.TabIndex = 10
        Me.txtHaniTo.Value = New Date(CType(0, Long))
        Me.txtHaniTo.Year = 0
        '
        'lblHaniFrom
        '
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblHaniFrom.Appearance = Appearance46
        Me.lblHaniFrom.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaniFrom.Location = New System.Drawing.Point(24, 32)
        Me.lblHaniFrom.Name = "lblHaniFrom"
        Me.lblHaniFrom.Size = New System.Drawing.Size(160, 21)
        Me.lblHaniFrom.TabIndex = 9
        Me.lblHaniFrom.Text = "平成　  年　  月　  日"
        '
        'grbB16InyoStyle
        '
        Me.grbB16InyoStyle.Controls.Add(Me.optTotalKindAndSpecialShisan)
        Me.grbB16InyoStyle.Controls.Add(Me.optTotalKindAndPeriod)
        Me.grbB16InyoStyle.Controls.Add(Me.optTotalKind)
        Me.grbB16InyoStyle.Controls.Add(Me.optMeisai)
        Me.grbB16InyoStyle.Controls.Add(Me.lblB16InyoStyle)
        Me.grbB16InyoStyle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        appearance22.ForeColor = System.Drawing.Color.Blue
        Me.grbB16InyoStyle.HeaderAppearance = appearance22
        Me.grbB16InyoStyle.Location = New System.Drawing.Point(44, 68)
        Me.grbB16InyoStyle.Name = "grbB16InyoStyle"
        Me.grbB16InyoStyle.Size = New System.Drawing.Size(480, 164)
        Me.grbB16InyoStyle.TabIndex = 0
        Me.grbB16InyoStyle.Text = "別表十六引用形式"
        '
        'optTotalKindAndSpecialShisan
        '
        Me.optTotalKindAndSpecialShisan.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTotalKindAndSpecialShisan.Location = New System.Drawing.Point(24, 105)
        Me.optTotalKindAndSpecialShisan.Name = "optTotalKindAndSpecialShisan"
        Me.optTotalKindAndSpecialShisan.Size = New System.Drawing.Size(317, 19)
        Me.optTotalKindAndSpecialShisan.TabIndex = 9
        Me.optTotalKindAndSpecialShisan.Text = "【明細】＆【明細以外の種類合計（耐用年数別）】"
        '
        'optTotalKindAndPeriod
        '
        Me.optTotalKindAndPeriod.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTotalKindAndPeriod.Location = New System.Drawing.Point(24, 80)
        Me.optTotalKindAndPeriod.Name = "optTotalKindAndPeriod"
        Me.optTotalKindAndPeriod.Size = New System.Drawing.Size(251, 19)
        Me.optTotalKindAndPeriod.TabIndex = 8
        Me.optTotalKindAndPeriod.Text = "【明細】＆【明細以外の種類合計】"
        '
        'optTotalKind
        '
        Me.optTotalKind.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTotalKind.Location = New System.Drawing.Point(24, 55)
        Me.optTotalKind.Name = "optTotalKind"
        Me.optTotalKind.Size = New System.Drawing.Size(78, 18)
        Me.optTotalKind.TabIndex = 7
        Me.optTotalKind.Text = "種類合計"
        '
        'optMeisai
        '
        Me.optMeisai.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMeisai.Location = New System.Drawing.Point(24, 30)
        Me.optMeisai.Name = "optMeisai"
        Me.optMeisai.Size = New System.Drawing.Size(83, 18)
        Me.optMeisai.TabIndex = 6
        Me.optMeisai.Text = "明細"
        '
        'lblB16InyoStyle
        '
        Appearance30.TextHAlignAsString = "Left"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblB16InyoStyle.Appearance = Appearance30
        Me.lblB16InyoStyle.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblB16InyoStyle.Location = New System.Drawing.Point(23, 131)
        Me.lblB16InyoStyle.Name = "lblB16InyoStyle"
        Me.lblB16InyoStyle.Size = New System.Drawing.Size(453, 19)
        Me.lblB16InyoStyle.TabIndex = 4
        Me.lblB16InyoStyle.Text = "※別表16(2)の種類合計は事業供用日がH19.3以前とH19.4以後を別々に引用"
        '
        'gpbDataInyo
        '
        Me.gpbDataInyo.Controls.Add(Me.pnlKurinobeIchijiInyoKbn)
        Me.gpbDataInyo.Controls.Add(Me.pnlKurinobeKintoInyoKbn)
        Me.gpbDataInyo.Controls.Add(Me.pnlTeiritsuShisanInyoKbn)
        Me.gpbDataInyo.Controls.Add(Me.pnlTeigakuShisanInyoKbn)
        Me.gpbDataInyo.Controls.Add(Me.gpbBeppyo16x08)
        Me.gpbDataInyo.Controls.Add(Me.gpbBeppyo16x07)
        Me.gpbDataInyo.Controls.Add(Me.lblKurinobeInyoKbn)
        Me.gpbDataInyo.Controls.Add(Me.gpbBeppyo16x04)
        Me.gpbDataInyo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance104.ForeColor = System.Drawing.Color.Blue
        Me.gpbDataInyo.HeaderAppearance = Appearance104
        Me.gpbDataInyo.Location = New System.Drawing.Point(576, 68)
        Me.gpbDataInyo.Name = "gpbDataInyo"
        Me.gpbDataInyo.Size = New System.Drawing.Size(300, 276)
        Me.gpbDataInyo.TabIndex = 2
        Me.gpbDataInyo.Text = "データ引用"
        '
        'pnlKurinobeIchijiInyoKbn
        '
        Me.pnlKurinobeIchijiInyoKbn.Controls.Add(Me.optKurinobeIchijiInyoKbn1)
        Me.pnlKurinobeIchijiInyoKbn.Controls.Add(Me.optKurinobeIchijiInyoKbn0)
        Me.pnlKurinobeIchijiInyoKbn.Controls.Add(Me.lblKurinobeIchijiInyoKbn)
        Me.pnlKurinobeIchijiInyoKbn.Location = New System.Drawing.Point(6, 172)
        Me.pnlKurinobeIchijiInyoKbn.Name = "pnlKurinobeIchijiInyoKbn"
        Me.pnlKurinobeIchijiInyoKbn.Size = New System.Drawing.Size(290, 29)
        Me.pnlKurinobeIchijiInyoKbn.TabIndex = 15
        '
        'optKurinobeIchijiInyoKbn1
        '
        Me.optKurinobeIchijiInyoKbn1.Checked = True
        Me.optKurinobeIchijiInyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKurinobeIchijiInyoKbn1.Location = New System.Drawing.Point(226, 2)
        Me.optKurinobeIchijiInyoKbn1.Name = "optKurinobeIchijiInyoKbn1"
        Me.optKurinobeIchijiInyoKbn1.Size = New System.Drawing.Size(54, 24)
        Me.optKurinobeIchijiInyoKbn1.TabIndex = 12
        Me.optKurinobeIchijiInyoKbn1.TabStop = True
        Me.optKurinobeIchijiInyoKbn1.Text = "する"
        '
        'optKurinobeIchijiInyoKbn0
        '
        Me.optKurinobeIchijiInyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKurinobeIchijiInyoKbn0.Location = New System.Drawing.Point(136, 2)
        Me.optKurinobeIchijiInyoKbn0.Name = "optKurinobeIchijiInyoKbn0"
        Me.optKurinobeIchijiInyoKbn0.Size = New System.Drawing.Size(66, 24)
        Me.optKurinobeIchijiInyoKbn0.TabIndex = 11
        Me.optKurinobeIchijiInyoKbn0.Text = "しない"
        '
        'lblKurinobeIchijiInyoKbn
        '
        Me.lblKurinobeIchijiInyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeIchijiInyoKbn.Location = New System.Drawing.Point(40, 6)
        Me.lblKurinobeIchijiInyoKbn.Name = "lblKurinobeIchijiInyoKbn"
        Me.lblKurinobeIchijiInyoKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblKurinobeIchijiInyoKbn.TabIndex = 10
        Me.lblKurinobeIchijiInyoKbn.Text = "Ⅱ　一時償却"
        '
        'pnlKurinobeKintoInyoKbn
        '
        Me.pnlKurinobeKintoInyoKbn.Controls.Add(Me.optKurinobeKintoInyoKbn1)
        Me.pnlKurinobeKintoInyoKbn.Controls.Add(Me.optKurinobeKintoInyoKbn0)
        Me.pnlKurinobeKintoInyoKbn.Controls.Add(Me.lblKurinobeKintoInyoKbn)
        Me.pnlKurinobeKintoInyoKbn.Location = New System.Drawing.Point(6, 143)
        Me.pnlKurinobeKintoInyoKbn.Name = "pnlKurinobeKintoInyoKbn"
        Me.pnlKurinobeKintoInyoKbn.Size = New System.Drawing.Size(290, 29)
        Me.pnlKurinobeKintoInyoKbn.TabIndex = 14
        '
        'optKurinobeKintoInyoKbn1
        '
        Me.optKurinobeKintoInyoKbn1.Checked = True
        Me.optKurinobeKintoInyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKurinobeKintoInyoKbn1.Location = New System.Drawing.Point(226, 2)
        Me.optKurinobeKintoInyoKbn1.Name = "optKurinobeKintoInyoKbn1"
        Me.optKurinobeKintoInyoKbn1.Size = New System.Drawing.Size(54, 24)
        Me.optKurinobeKintoInyoKbn1.TabIndex = 12
        Me.optKurinobeKintoInyoKbn1.TabStop = True
        Me.optKurinobeKintoInyoKbn1.Text = "する"
        '
        'optKurinobeKintoInyoKbn0
        '
        Me.optKurinobeKintoInyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKurinobeKintoInyoKbn0.Location = New System.Drawing.Point(136, 2)
        Me.optKurinobeKintoInyoKbn0.Name = "optKurinobeKintoInyoKbn0"
        Me.optKurinobeKintoInyoKbn0.Size = New System.Drawing.Size(66, 24)
        Me.optKurinobeKintoInyoKbn0.TabIndex = 11
        Me.optKurinobeKintoInyoKbn0.Text = "しない"
        '
        'lblKurinobeKintoInyoKbn
        '
        Me.lblKurinobeKintoInyoKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKurinobeKintoInyoKbn.Location = New System.Drawing.Point(40, 6)
        Me.lblKurinobeKintoInyoKbn.Name = "lblKurinobeKintoInyoKbn"
        Me.lblKurinobeKintoInyoKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblKurinobeKintoInyoKbn.TabIndex = 10
        Me.lblKurinobeKintoInyoKbn.Text = "Ⅰ　均等償却"
        '
        'pnlTeiritsuShisanInyoKbn
        '
        Me.pnlTeiritsuShisanInyoKbn.Controls.Add(Me.optTeiritsuShisanInyoKbn1)
        Me.pnlTeiritsuShisanInyoKbn.Controls.Add(Me.optTeiritsuShisanInyoKbn0)
        Me.pnlTeiritsuShisanInyoKbn.Controls.Add(Me.lblTeiritsuShisanInyoKbn)
        Me.pnlTeiritsuShisanInyoKbn.Location = New System.Drawing.Point(6, 56)
        Me.pnlTeiritsuShisanInyoKbn.Name = "pnlTeiritsuShisanInyoKbn"
        Me.pnlTeiritsuShisanInyoKbn.Size = New System.Drawing.Size(290, 29)
        Me.pnlTeiritsuShisanInyoKbn.TabIndex = 12
        '
        'optTeiritsuShisanInyoKbn1
        '
        Me.optTeiritsuShisanInyoKbn1.Checked = True
        Me.optTeiritsuShisanInyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeiritsuShisanInyoKbn1.Location = New System.Drawing.Point(226, 2)
        Me.optTeiritsuShisanInyoKbn1.Name = "optTeiritsuShisanInyoKbn1"
        Me.optTeiritsuShisanInyoKbn1.Size = New System.Drawing.Size(54, 24)
        Me.optTeiritsuShisanInyoKbn1.TabIndex = 12
        Me.optTeiritsuShisanInyoKbn1.TabStop = True
        Me.optTeiritsuShisanInyoKbn1.Text = "する"
        '
        'optTeiritsuShisanInyoKbn0
        '
        Me.optTeiritsuShisanInyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeiritsuShisanInyoKbn0.Location = New System.Drawing.Point(136, 2)
        Me.optTeiritsuShisanInyoKbn0.Name = "optTeiritsuShisanInyoKbn0"
        Me.optTeiritsuShisanInyoKbn0.Size = New System.Drawing.Size(66, 24)
        Me.optTeiritsuShisanInyoKbn0.TabIndex = 11
        Me.optTeiritsuShisanInyoKbn0.Text = "しない"
        '
        'lblTeiritsuShisanInyoKbn
        '
        Me.lblTeiritsuShisanInyoKbn.Location = New System.Drawing.Point(14, 6)
        Me.lblTeiritsuShisanInyoKbn.Name = "lblTeiritsuShisanInyoKbn"
        Me.lblTeiritsuShisanInyoKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblTeiritsuShisanInyoKbn.TabIndex = 10
        Me.lblTeiritsuShisanInyoKbn.Text = "別表十六（二）"
        '
        'pnlTeigakuShisanInyoKbn
        '
        Me.pnlTeigakuShisanInyoKbn.Controls.Add(Me.optTeigakuShisanInyoKbn1)
        Me.pnlTeigakuShisanInyoKbn.Controls.Add(Me.optTeigakuShisanInyoKbn0)
        Me.pnlTeigakuShisanInyoKbn.Controls.Add(Me.lblTeigakuShisanInyoKbn)
        Me.pnlTeigakuShisanInyoKbn.Location = New System.Drawing.Point(6, 27)
        Me.pnlTeigakuShisanInyoKbn.Name = "pnlTeigakuShisanInyoKbn"
        Me.pnlTeigakuShisanInyoKbn.Size = New System.Drawing.Size(290, 29)
        Me.pnlTeigakuShisanInyoKbn.TabIndex = 11
        '
        'optTeigakuShisanInyoKbn1
        '
        Me.optTeigakuShisanInyoKbn1.Checked = True
        Me.optTeigakuShisanInyoKbn1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeigakuShisanInyoKbn1.Location = New System.Drawing.Point(226, 2)
        Me.optTeigakuShisanInyoKbn1.Name = "optTeigakuShisanInyoKbn1"
        Me.optTeigakuShisanInyoKbn1.Size = New System.Drawing.Size(54, 24)
        Me.optTeigakuShisanInyoKbn1.TabIndex = 12
        Me.optTeigakuShisanInyoKbn1.TabStop = True
        Me.optTeigakuShisanInyoKbn1.Text = "する"
        '
        'optTeigakuShisanInyoKbn0
        '
        Me.optTeigakuShisanInyoKbn0.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTeigakuShisanInyoKbn0.Location = New System.Drawing.Point(136, 2)
        Me.optTeigakuShisanInyoKbn0.Name = "optTeigakuShisanInyoKbn0"
        Me.optTeigakuShisanInyoKbn0.Size = New System.Drawing.Size(66, 24)
        Me.optTeigakuShisanInyoKbn0.TabIndex = 11
        Me.optTeigakuShisanInyoKbn0.Text = "しない"
        '
        'lblTeigakuShisanInyoKbn
        '
        Me.lblTeigakuShisanInyoKbn.Location = New System.Drawing.Point(14, 6)
        Me.lblTeigakuShisanInyoKbn.Name = "lblTeigakuShisanInyoKbn"
        Me.lblTeigakuShisanInyoKbn.Size = New System.Drawing.Size(97, 20)
        Me.lblTeigakuShisanInyoKbn.TabIndex = 10
        Me.lblTeigakuShisanInyoKbn.Text = "別表十六（一）"
        '
        'gpbBeppyo16x08
        '
        Me.gpbBeppyo16x08.BorderStyle = CType(4, Infragistics.Win.Misc.GroupBoxBorderStyle)
        Me.gpbBeppyo16x08.Controls.Add(Me.cboBeppyo16x08NotIko)
        Me.gpbBeppyo16x08.Controls.Add(Me.cboBeppyo16x08Iko)
        Me.gpbBeppyo16x08.Controls.Add(Me.lblIkkatsuShisanInyoKbn)
        Appearance113.ForeColor = System.Drawing.Color.Blue
        Me.gpbBeppyo16x08.HeaderAppearance = Appearance113
        Me.gpbBeppyo16x08.Location = New System.Drawing.Point(6, 230)
        Me.gpbBeppyo16x08.Name = "gpbBeppyo16x08"
        Me.gpbBeppyo16x08.Size = New System.Drawing.Size(290, 29)
        Me.gpbBeppyo16x08.TabIndex = 17
        '
        'lblIkkatsuShisanInyoKbn
        '
        Me.lblIkkatsuShisanInyoKbn.Location = New System.Drawing.Point(14, 6)
        Me.lblIkkatsuShisanInyoKbn.Name = "lblIkkatsuShisanInyoKbn"
        Me.lblIkkatsuShisanInyoKbn.Size = New System.Drawing.Size(97, 23)
        Me.lblIkkatsuShisanInyoKbn.TabIndex = 4
        Me.lblIkkatsuShisanInyoKbn.Text = "別表十六（八）"
        '
        'gpbBeppyo16x07
        '
        Me.gpbBeppyo16x07.BorderStyle = CType(4, Infragistics.Win.Misc.GroupBoxBorderStyle)
        Me.gpbBeppyo16x07.Controls.Add(Me.cboBeppyo16x07NotIko)
        Me.gpbBeppyo16x07.Controls.Add(Me.cboBeppyo16x07Iko)
        Me.gpbBeppyo16x07.Controls.Add(Me.lblShogakuShisanInyoKbn)
        Appearance109.ForeColor = System.Drawing.Color.Blue
        Me.gpbBeppyo16x07.HeaderAppearance = Appearance109
        Me.gpbBeppyo16x07.Location = New System.Drawing.Point(6, 201)
        Me.gpbBeppyo16x07.Name = "gpbBeppyo16x07"
        Me.gpbBeppyo16x07.Size = New System.Drawing.Size(290, 29)
        Me.gpbBeppyo16x07.TabIndex = 16
        '
        'lblShogakuShisanInyoKbn
        '
        Me.lblShogakuShisanInyoKbn.Location = New System.Drawing.Point(14, 5)
        Me.lblShogakuShisanInyoKbn.Name = "lblShogakuShisanInyoKbn"
        Me.lblShogakuShisanInyoKbn.Size = New System.Drawing.Size(97, 23)
        Me.lblShogakuShisanInyoKbn.TabIndex = 3
        Me.lblShogakuShisanInyoKbn.Text = "別表十六（七）"
        '
        'lblKurinobeInyoKbn
        '
        Me.lblKurinobeInyoKbn.Location = New System.Drawing.Point(20, 122)
        Me.lblKurinobeInyoKbn.Name = "lblKurinobeInyoKbn"
        Me.lblKurinobeInyoKbn.Size = New System.Drawing.Size(97, 23)
        Me.lblKurinobeInyoKbn.TabIndex = 5
        Me.lblKurinobeInyoKbn.Text = "別表十六（六）"
        '
        'gpbBeppyo16x04
        '
        Me.gpbBeppyo16x04.BorderStyle = CType(4, Infragistics.Win.Misc.GroupBoxBorderStyle)
        Me.gpbBeppyo16x04.Controls.Add(Me.cboBeppyo16x04NotIko)
        Me.gpbBeppyo16x04.Controls.Add(Me.cboBeppyo16x04Iko)
        Me.gpbBeppyo16x04.Controls.Add(Me.lblLeaseShisanInyoKbn)
        Appearance111.ForeColor = System.Drawing.Color.Blue
        Me.gpbBeppyo16x04.HeaderAppearance = Appearance111
        Me.gpbBeppyo16x04.Location = New System.Drawing.Point(6, 85)
        Me.gpbBeppyo16x04.Name = "gpbBeppyo16x04"
        Me.gpbBeppyo16x04.Size = New System.Drawing.Size(290, 29)
        Me.gpbBeppyo16x04.TabIndex = 13
        '
        'lblLeaseShisanInyoKbn
        '
        Me.lblLeaseShisanInyoKbn.Location = New System.Drawing.Point(14, 6)
        Me.lblLeaseShisanInyoKbn.Name = "lblLeaseShisanInyoKbn"
        Me.lblLeaseShisanInyoKbn.Size = New System.Drawing.Size(97, 23)
        Me.lblLeaseShisanInyoKbn.TabIndex = 2
        Me.lblLeaseShisanInyoKbn.Text = "別表十六（四）"
        '
        'frmHtsGskInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbDataInyo)
        Me.Controls.Add(Me.grbB16InyoStyle)
        Me.Controls.Add(Me.gpbHaniSelect)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staJigyoshoInfoInyo)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Name = "frmHtsGskInyo"
        Me.Text = "減価償却システムデータ引用"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbHaniSelect, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHaniSelect.ResumeLayout(False)
        CType(Me.grbB16InyoStyle, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbB16InyoStyle.ResumeLayout(False)
        CType(Me.gpbDataInyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbDataInyo.ResumeLayout(False)
        Me.pnlKurinobeIchijiInyoKbn.ResumeLayout(False)
        Me.pnlKurinobeKintoInyoKbn.ResumeLayout(False)
        Me.pnlTeiritsuShisanInyoKbn.ResumeLayout(False)
        Me.pnlTeigakuShisanInyoKbn.ResumeLayout(False)
        CType(Me.gpbBeppyo16x08, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBeppyo16x08.ResumeLayout(False)
        CType(Me.gpbBeppyo16x07, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBeppyo16x07.ResumeLayout(False)
        CType(Me.gpbBeppyo16x04, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbBeppyo16x04.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
