Partial Class frmHtsBasicInfoEntry
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsBasicTreePageBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlHojinKbn As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents pnlShinkoku As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblNendo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblPeriod As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTukiSu As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTukiSuMsg1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTukiSuMsg2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsukiTanni1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTsukiTanni2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtNendoDateFrom As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents txtNendoDateTo As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents optHojinKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojinKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojinKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojinKbn3 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojinKbn4 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokuKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokuKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optShinkokuKbn2 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents lblMainTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNami1 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblNami2 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtJigyoNendoTsukiRoundUp As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents txtJigyoNendoTsukiRoundDown As Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbHojinKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents gpbShinkokuKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents UclHtsHeader2 As uclHtsHeader
    Friend WithEvents txtChukanCalcDateFrom As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtChukanCalcDateTo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents gpbHiChushoHojinKbn As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents chkHiChushoHojinKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkFutsuHojinIppanShadanKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKoekiHojinKoekiShadanKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents chkKoekiHojinIppanShadanKbn As Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbZenkikijungaku As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents txtKaisanShihonkin As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblYen As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance62 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblMainTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optHojinKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optHojinKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optHojinKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optHojinKbn3 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optHojinKbn4 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.pnlShinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optShinkokuKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optShinkokuKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optShinkokuKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblPeriod = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTukiSu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNendoDateFrom = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblNami1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtNendoDateTo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblNami2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTukiSuMsg1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsukiTanni1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTukiSuMsg2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsukiTanni2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.gpbHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.chkFutsuHojinIppanShadanKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.chkKoekiHojinKoekiShadanKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.chkKoekiHojinIppanShadanKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.gpbShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.txtJigyoNendoTsukiRoundUp = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyoNendoTsukiRoundDown = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.UclHtsHeader2 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
        Me.txtChukanCalcDateFrom = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
        Me.txtChukanCalcDateTo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
        Me.gpbHiChushoHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.chkHiChushoHojinKbn = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor
        Me.gpbZenkikijungaku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKaisanShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.pnlHojinKbn.SuspendLayout()
        Me.pnlShinkoku.SuspendLayout()
        CType(Me.txtNendoDateFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNendoDateTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpbHojinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHojinKbn.SuspendLayout()
        CType(Me.chkFutsuHojinIppanShadanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKoekiHojinKoekiShadanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkKoekiHojinIppanShadanKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShinkokuKbn.SuspendLayout()
        CType(Me.txtJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTsukiRoundDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHiChushoHojinKbn.SuspendLayout()
        CType(Me.chkHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbZenkikijungaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZenkikijungaku.SuspendLayout()
        CType(Me.txtKaisanShihonkin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 27
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(88, 24)
        Me.lblMainTitle.TabIndex = 60
        Me.lblMainTitle.Text = "申告情報"
        '
        'pnlHojinKbn
        '
        Me.pnlHojinKbn.Controls.Add(Me.optHojinKbn1)
        Me.pnlHojinKbn.Controls.Add(Me.optHojinKbn0)
        Me.pnlHojinKbn.Controls.Add(Me.optHojinKbn2)
        Me.pnlHojinKbn.Controls.Add(Me.optHojinKbn3)
        Me.pnlHojinKbn.Controls.Add(Me.optHojinKbn4)
        Me.pnlHojinKbn.Location = New System.Drawing.Point(8, 23)
        Me.pnlHojinKbn.Name = "pnlHojinKbn"
        Me.pnlHojinKbn.Size = New System.Drawing.Size(698, 32)
        Me.pnlHojinKbn.TabIndex = 1
        '
        'optHojinKbn1
        '
        Me.optHojinKbn1.Location = New System.Drawing.Point(208, 6)
        Me.optHojinKbn1.Name = "optHojinKbn1"
        Me.optHojinKbn1.Size = New System.Drawing.Size(85, 20)
        Me.optHojinKbn1.TabIndex = 2
        Me.optHojinKbn1.Text = "公益法人"
        '
        'optHojinKbn0
        '
        Me.optHojinKbn0.Checked = True
        Me.optHojinKbn0.Location = New System.Drawing.Point(24, 6)
        Me.optHojinKbn0.Name = "optHojinKbn0"
        Me.optHojinKbn0.Size = New System.Drawing.Size(192, 20)
        Me.optHojinKbn0.TabIndex = 0
        Me.optHojinKbn0.TabStop = True
        Me.optHojinKbn0.Text = "普通法人"
        '
        'optHojinKbn2
        '
        Me.optHojinKbn2.Location = New System.Drawing.Point(369, 6)
        Me.optHojinKbn2.Name = "optHojinKbn2"
        Me.optHojinKbn2.Size = New System.Drawing.Size(85, 20)
        Me.optHojinKbn2.TabIndex = 5
        Me.optHojinKbn2.Text = "協同組合"
        '
        'optHojinKbn3
        '
        Me.optHojinKbn3.Location = New System.Drawing.Point(467, 6)
        Me.optHojinKbn3.Name = "optHojinKbn3"
        Me.optHojinKbn3.Size = New System.Drawing.Size(130, 20)
        Me.optHojinKbn3.TabIndex = 6
        Me.optHojinKbn3.Text = "特定の協同組合"
        '
        'optHojinKbn4
        '
        Me.optHojinKbn4.Location = New System.Drawing.Point(605, 6)
        Me.optHojinKbn4.Name = "optHojinKbn4"
        Me.optHojinKbn4.Size = New System.Drawing.Size(85, 20)
        Me.optHojinKbn4.TabIndex = 7
        Me.optHojinKbn4.Text = "医療法人"
        '
        'pnlShinkoku
        '
        Me.pnlShinkoku.Controls.Add(Me.optShinkokuKbn1)
        Me.pnlShinkoku.Controls.Add(Me.optShinkokuKbn0)
        Me.pnlShinkoku.Controls.Add(Me.optShinkokuKbn2)
        Me.pnlShinkoku.Location = New System.Drawing.Point(8, 23)
        Me.pnlShinkoku.Name = "pnlShinkoku"
        Me.pnlShinkoku.Size = New System.Drawing.Size(328, 32)
        Me.pnlShinkoku.TabIndex = 8
        '
        'optShinkokuKbn1
        '
        Me.optShinkokuKbn1.Location = New System.Drawing.Point(125, 6)
        Me.optShinkokuKbn1.Name = "optShinkokuKbn1"
        Me.optShinkokuKbn1.Size = New System.Drawing.Size(85, 20)
        Me.optShinkokuKbn1.TabIndex = 10
        Me.optShinkokuKbn1.Text = "修正確定"
        '
        'optShinkokuKbn0
        '
        Me.optShinkokuKbn0.Location = New System.Drawing.Point(24, 6)
        Me.optShinkokuKbn0.Name = "optShinkokuKbn0"
        Me.optShinkokuKbn0.Size = New System.Drawing.Size(85, 20)
        Me.optShinkokuKbn0.TabIndex = 9
        Me.optShinkokuKbn0.Text = "確定申告"
        '
        'optShinkokuKbn2
        '
        Me.optShinkokuKbn2.Location = New System.Drawing.Point(230, 6)
        Me.optShinkokuKbn2.Name = "optShinkokuKbn2"
        Me.optShinkokuKbn2.Size = New System.Drawing.Size(85, 20)
        Me.optShinkokuKbn2.TabIndex = 11
        Me.optShinkokuKbn2.Text = "中間申告"
        '
        'lblNendo
        '
        Me.lblNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNendo.JustifyFull = True
        Me.lblNendo.Location = New System.Drawing.Point(54, 280)
        Me.lblNendo.Name = "lblNendo"
        Me.lblNendo.Size = New System.Drawing.Size(125, 16)
        Me.lblNendo.TabIndex = 60
        Me.lblNendo.Text = "事業年度"
        '
        'lblPeriod
        '
        Me.lblPeriod.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPeriod.JustifyFull = True
        Me.lblPeriod.Location = New System.Drawing.Point(54, 312)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(125, 16)
        Me.lblPeriod.TabIndex = 60
        Me.lblPeriod.Text = "中間計算期間"
        '
        'lblTukiSu
        '
        Me.lblTukiSu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTukiSu.JustifyFull = True
        Me.lblTukiSu.Location = New System.Drawing.Point(54, 336)
        Me.lblTukiSu.Name = "lblTukiSu"
        Me.lblTukiSu.Size = New System.Drawing.Size(125, 16)
        Me.lblTukiSu.TabIndex = 60
        Me.lblTukiSu.Text = "事業年度の月数"
        '
        'txtNendoDateFrom
        '
        Me.txtNendoDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNendoDateFrom.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNendoDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNendoDateFrom.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNendoDateFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtNendoDateFrom.Enabled = False
        Me.txtNendoDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendoDateFrom.Location = New System.Drawing.Point(200, 280)
        Me.txtNendoDateFrom.Name = "txtNendoDateFrom"
        Me.txtNendoDateFrom.ReadOnly = True
        Me.txtNendoDateFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClickButton, GrapeCity.Win.Input.KeyActions.ClickSpin})
        Me.txtNendoDateFrom.Size = New System.Drawing.Size(150, 22)
        Me.txtNendoDateFrom.TabIndex = 63
        Me.txtNendoDateFrom.Text = "平成18年 4月 1日"
        '
        'lblNami1
        '
        Me.lblNami1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNami1.Location = New System.Drawing.Point(404, 280)
        Me.lblNami1.Name = "lblNami1"
        Me.lblNami1.Size = New System.Drawing.Size(16, 16)
        Me.lblNami1.TabIndex = 64
        Me.lblNami1.Text = "～"
        '
        'txtNendoDateTo
        '
        Me.txtNendoDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNendoDateTo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNendoDateTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNendoDateTo.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNendoDateTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtNendoDateTo.Enabled = False
        Me.txtNendoDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendoDateTo.Location = New System.Drawing.Point(440, 280)
        Me.txtNendoDateTo.Name = "txtNendoDateTo"
        Me.txtNendoDateTo.ReadOnly = True
        Me.txtNendoDateTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClickButton, GrapeCity.Win.Input.KeyActions.ClickSpin})
        Me.txtNendoDateTo.Size = New System.Drawing.Size(159, 22)
        Me.txtNendoDateTo.TabIndex = 63
        Me.txtNendoDateTo.Text = "平成19年 3月31日"
        '
        'lblNami2
        '
        Me.lblNami2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNami2.Location = New System.Drawing.Point(404, 312)
        Me.lblNami2.Name = "lblNami2"
        Me.lblNami2.Size = New System.Drawing.Size(16, 16)
        Me.lblNami2.TabIndex = 64
        Me.lblNami2.Text = "～"
        '
        'lblTukiSuMsg1
        '
        Me.lblTukiSuMsg1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTukiSuMsg1.Location = New System.Drawing.Point(200, 336)
        Me.lblTukiSuMsg1.Name = "lblTukiSuMsg1"
        Me.lblTukiSuMsg1.Size = New System.Drawing.Size(225, 16)
        Me.lblTukiSuMsg1.TabIndex = 60
        Me.lblTukiSuMsg1.Text = "一月未満の端数切り上げの月数"
        '
        'lblTsukiTanni1
        '
        Me.lblTsukiTanni1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukiTanni1.Location = New System.Drawing.Point(464, 336)
        Me.lblTsukiTanni1.Name = "lblTsukiTanni1"
        Me.lblTsukiTanni1.Size = New System.Drawing.Size(36, 16)
        Me.lblTsukiTanni1.TabIndex = 60
        Me.lblTsukiTanni1.Text = "月"
        '
        'lblTukiSuMsg2
        '
        Me.lblTukiSuMsg2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTukiSuMsg2.Location = New System.Drawing.Point(200, 368)
        Me.lblTukiSuMsg2.Name = "lblTukiSuMsg2"
        Me.lblTukiSuMsg2.Size = New System.Drawing.Size(225, 16)
        Me.lblTukiSuMsg2.TabIndex = 60
        Me.lblTukiSuMsg2.Text = "一月未満の端数切り捨ての月数"
        '
        'lblTsukiTanni2
        '
        Me.lblTsukiTanni2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukiTanni2.Location = New System.Drawing.Point(464, 368)
        Me.lblTsukiTanni2.Name = "lblTsukiTanni2"
        Me.lblTsukiTanni2.Size = New System.Drawing.Size(36, 16)
        Me.lblTsukiTanni2.TabIndex = 60
        Me.lblTsukiTanni2.Text = "月"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance14.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance14
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 69
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 69)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'gpbHojinKbn
        '
        Me.gpbHojinKbn.Controls.Add(Me.chkFutsuHojinIppanShadanKbn)
        Me.gpbHojinKbn.Controls.Add(Me.chkKoekiHojinKoekiShadanKbn)
        Me.gpbHojinKbn.Controls.Add(Me.chkKoekiHojinIppanShadanKbn)
        Me.gpbHojinKbn.Controls.Add(Me.pnlHojinKbn)
        Me.gpbHojinKbn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance28.ForeColor = System.Drawing.Color.Blue
        Me.gpbHojinKbn.HeaderAppearance = Appearance28
        Me.gpbHojinKbn.Location = New System.Drawing.Point(24, 32)
        Me.gpbHojinKbn.Name = "gpbHojinKbn"
        Me.gpbHojinKbn.Size = New System.Drawing.Size(713, 112)
        Me.gpbHojinKbn.TabIndex = 0
        Me.gpbHojinKbn.Text = "法人区分"
        '
        'chkFutsuHojinIppanShadanKbn
        '
        Appearance10.TextVAlignAsString = "Top"
        Me.chkFutsuHojinIppanShadanKbn.Appearance = Appearance10
        Me.chkFutsuHojinIppanShadanKbn.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkFutsuHojinIppanShadanKbn.Location = New System.Drawing.Point(48, 52)
        Me.chkFutsuHojinIppanShadanKbn.Name = "chkFutsuHojinIppanShadanKbn"
        Me.chkFutsuHojinIppanShadanKbn.Size = New System.Drawing.Size(168, 36)
        Me.chkFutsuHojinIppanShadanKbn.TabIndex = 2
        Me.chkFutsuHojinIppanShadanKbn.Text = "一般社団法人等        　（非営利型法人以外）"
        '
        'chkKoekiHojinKoekiShadanKbn
        '
        Me.chkKoekiHojinKoekiShadanKbn.Location = New System.Drawing.Point(232, 52)
        Me.chkKoekiHojinKoekiShadanKbn.Name = "chkKoekiHojinKoekiShadanKbn"
        Me.chkKoekiHojinKoekiShadanKbn.Size = New System.Drawing.Size(136, 16)
        Me.chkKoekiHojinKoekiShadanKbn.TabIndex = 3
        Me.chkKoekiHojinKoekiShadanKbn.Text = "公益社団法人等"
        '
        'chkKoekiHojinIppanShadanKbn
        '
        Appearance61.TextVAlignAsString = "Bottom"
        Me.chkKoekiHojinIppanShadanKbn.Appearance = Appearance61
        Me.chkKoekiHojinIppanShadanKbn.Location = New System.Drawing.Point(232, 52)
        Me.chkKoekiHojinIppanShadanKbn.Name = "chkKoekiHojinIppanShadanKbn"
        Me.chkKoekiHojinIppanShadanKbn.Size = New System.Drawing.Size(136, 48)
        Me.chkKoekiHojinIppanShadanKbn.TabIndex = 4
        Me.chkKoekiHojinIppanShadanKbn.Text = "一般社団法人等（非営利型法人）"
        '
        'gpbShinkokuKbn
        '
        Me.gpbShinkokuKbn.Controls.Add(Me.pnlShinkoku)
        Me.gpbShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance62.ForeColor = System.Drawing.Color.Blue
        Me.gpbShinkokuKbn.HeaderAppearance = Appearance62
        Me.gpbShinkokuKbn.Location = New System.Drawing.Point(24, 216)
        Me.gpbShinkokuKbn.Name = "gpbShinkokuKbn"
        Me.gpbShinkokuKbn.Size = New System.Drawing.Size(344, 62)
        Me.gpbShinkokuKbn.TabIndex = 7
        Me.gpbShinkokuKbn.Text = "申告区分"
        '
        'txtJigyoNendoTsukiRoundUp
        '
        Me.txtJigyoNendoTsukiRoundUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJigyoNendoTsukiRoundUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundUp.ClearAction = GrapeCity.Win.Input.ClearAction.DBNullValue
        Me.txtJigyoNendoTsukiRoundUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoNendoTsukiRoundUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukiRoundUp.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoNendoTsukiRoundUp.Location = New System.Drawing.Point(432, 336)
        Me.txtJigyoNendoTsukiRoundUp.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundUp.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundUp.Name = "txtJigyoNendoTsukiRoundUp"
        Me.txtJigyoNendoTsukiRoundUp.ReadOnly = True
        Me.txtJigyoNendoTsukiRoundUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddDay, GrapeCity.Win.Input.KeyActions.SubtractDay, GrapeCity.Win.Input.KeyActions.AddMonth, GrapeCity.Win.Input.KeyActions.SubtractMonth, GrapeCity.Win.Input.KeyActions.ClickButton, GrapeCity.Win.Input.KeyActions.ClickSpin})
        Me.txtJigyoNendoTsukiRoundUp.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoNendoTsukiRoundUp.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Range, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukiRoundUp.TabIndex = 14
        Me.txtJigyoNendoTsukiRoundUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoTsukiRoundUp.Value = Nothing
        '
        'txtJigyoNendoTsukiRoundDown
        '
        Me.txtJigyoNendoTsukiRoundDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJigyoNendoTsukiRoundDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundDown.ClearAction = GrapeCity.Win.Input.ClearAction.DBNullValue
        Me.txtJigyoNendoTsukiRoundDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoNendoTsukiRoundDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukiRoundDown.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtJigyoNendoTsukiRoundDown.Location = New System.Drawing.Point(432, 368)
        Me.txtJigyoNendoTsukiRoundDown.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundDown.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoNendoTsukiRoundDown.Name = "txtJigyoNendoTsukiRoundDown"
        Me.txtJigyoNendoTsukiRoundDown.ReadOnly = True
        Me.txtJigyoNendoTsukiRoundDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.AddDay, GrapeCity.Win.Input.KeyActions.SubtractDay, GrapeCity.Win.Input.KeyActions.AddMonth, GrapeCity.Win.Input.KeyActions.SubtractMonth, GrapeCity.Win.Input.KeyActions.ClickButton, GrapeCity.Win.Input.KeyActions.ClickSpin})
        Me.txtJigyoNendoTsukiRoundDown.Size = New System.Drawing.Size(24, 20)
        Me.txtJigyoNendoTsukiRoundDown.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Range, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTsukiRoundDown.TabIndex = 15
        Me.txtJigyoNendoTsukiRoundDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoNendoTsukiRoundDown.Value = Nothing
        '
        'UclHtsHeader2
        '
        Me.UclHtsHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader2.Location = New System.Drawing.Point(712, 0)
        Me.UclHtsHeader2.Name = "UclHtsHeader2"
        Me.UclHtsHeader2.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader2.TabIndex = 104
        '
        'txtChukanCalcDateFrom
        '
        Me.txtChukanCalcDateFrom.Day = 0
        Me.txtChukanCalcDateFrom.DefaultValue = New Date(CType(0, Long))
        Me.txtChukanCalcDateFrom.Era = "令和"
        Me.txtChukanCalcDateFrom.EraNumber = 5
        Me.txtChukanCalcDateFrom.EraRangeDate = New Date(CType(0, Long))
        Me.txtChukanCalcDateFrom.EraSetting = True
        Me.txtChukanCalcDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtChukanCalcDateFrom.Location = New System.Drawing.Point(200, 312)
        Me.txtChukanCalcDateFrom.Month = 0
        Me.txtChukanCalcDateFrom.Name = "txtChukanCalcDateFrom"
        Me.txtChukanCalcDateFrom.Size = New System.Drawing.Size(190, 20)
        Me.txtChukanCalcDateFrom.TabIndex = 12
        Me.txtChukanCalcDateFrom.Value = New Date(CType(0, Long))
        Me.txtChukanCalcDateFrom.Year = 0
        '
        'txtChukanCalcDateTo
        '
        Me.txtChukanCalcDateTo.Day = 0
        Me.txtChukanCalcDateTo.DefaultValue = New Date(CType(0, Long))
        Me.txtChukanCalcDateTo.Era = "令和"
        Me.txtChukanCalcDateTo.EraNumber = 5
        Me.txtChukanCalcDateTo.EraRangeDate = New Date(CType(0, Long))
        Me.txtChukanCalcDateTo.EraSetting = True
        Me.txtChukanCalcDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtChukanCalcDateTo.Location = New System.Drawing.Point(440, 312)
        Me.txtChukanCalcDateTo.Month = 0
        Me.txtChukanCalcDateTo.Name = "txtChukanCalcDateTo"
        Me.txtChukanCalcDateTo.Size = New System.Drawing.Size(190, 20)
        Me.txtChukanCalcDateTo.TabIndex = 13
        Me.txtChukanCalcDateTo.Value = New Date(CType(0, Long))
        Me.txtChukanCalcDateTo.Year = 0
        '
        'gpbHiChushoHojinKbn
        '
        Me.gpbHiChushoHojinKbn.Controls.Add(Me.chkHiChushoHojinKbn)
        Me.gpbHiChushoHojinKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance60.ForeColor = System.Drawing.Color.Blue
        Me.gpbHiChushoHojinKbn.HeaderAppearance = Appearance60
        Me.gpbHiChushoHojinKbn.Location = New System.Drawing.Point(24, 152)
        Me.gpbHiChushoHojinKbn.Name = "gpbHiChushoHojinKbn"
        Me.gpbHiChushoHojinKbn.Size = New System.Drawing.Size(224, 54)
        Me.gpbHiChushoHojinKbn.TabIndex = 5
        Me.gpbHiChushoHojinKbn.Text = "中小法人特例措置の適用区分"
        '
        'chkHiChushoHojinKbn
        '
        Me.chkHiChushoHojinKbn.Location = New System.Drawing.Point(56, 22)
        Me.chkHiChushoHojinKbn.Name = "chkHiChushoHojinKbn"
        Me.chkHiChushoHojinKbn.Size = New System.Drawing.Size(112, 24)
        Me.chkHiChushoHojinKbn.TabIndex = 6
        Me.chkHiChushoHojinKbn.Text = "非中小法人"
        '
        'gpbZenkikijungaku
        '
        Me.gpbZenkikijungaku.Controls.Add(Me.lblYen)
        Me.gpbZenkikijungaku.Controls.Add(Me.txtKaisanShihonkin)
        Me.gpbZenkikijungaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance12.ForeColor = System.Drawing.Color.Blue
        Me.gpbZenkikijungaku.HeaderAppearance = Appearance12
        Me.gpbZenkikijungaku.Location = New System.Drawing.Point(384, 216)
        Me.gpbZenkikijungaku.Name = "gpbZenkikijungaku"
        Me.gpbZenkikijungaku.Size = New System.Drawing.Size(272, 62)
        Me.gpbZenkikijungaku.TabIndex = 8
        Me.gpbZenkikijungaku.Text = "仮決算による中間申告の前期基準額"
        '
        'lblYen
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblYen.Appearance = Appearance13
        Me.lblYen.Location = New System.Drawing.Point(192, 30)
        Me.lblYen.Name = "lblYen"
        Me.lblYen.Size = New System.Drawing.Size(24, 20)
        Me.lblYen.TabIndex = 1
        Me.lblYen.Text = "円"
        '
        'txtKaisanShihonkin
        '
        Me.txtKaisanShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaisanShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.DBNullValue
        Me.txtKaisanShihonkin.ControlEffect = GrapeCity.Win.Input.ControlEffect.Flat
        Me.txtKaisanShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaisanShihonkin.Location = New System.Drawing.Point(56, 30)
        Me.txtKaisanShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaisanShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaisanShihonkin.Name = "txtKaisanShihonkin"
        Me.txtKaisanShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.IncreaseValue, GrapeCity.Win.Input.KeyActions.DecreaseValue, GrapeCity.Win.Input.KeyActions.IncreaseScale, GrapeCity.Win.Input.KeyActions.DecreaseScale, GrapeCity.Win.Input.KeyActions.ClickButton, GrapeCity.Win.Input.KeyActions.ClickSpin})
        Me.txtKaisanShihonkin.Size = New System.Drawing.Size(128, 20)
        Me.txtKaisanShihonkin.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.SpinAction.Range, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Scroll, System.Windows.Forms.FlatStyle.System)
        Me.txtKaisanShihonkin.TabIndex = 0
        Me.txtKaisanShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaisanShihonkin.Value = Nothing
        '
        'frmHtsBasicInfoEntry
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.gpbZenkikijungaku)
        Me.Controls.Add(Me.gpbHojinKbn)
        Me.Controls.Add(Me.lblTukiSuMsg2)
        Me.Controls.Add(Me.gpbHiChushoHojinKbn)
        Me.Controls.Add(Me.txtChukanCalcDateTo)
        Me.Controls.Add(Me.txtChukanCalcDateFrom)
        Me.Controls.Add(Me.UclHtsHeader2)
        Me.Controls.Add(Me.txtJigyoNendoTsukiRoundDown)
        Me.Controls.Add(Me.txtJigyoNendoTsukiRoundUp)
        Me.Controls.Add(Me.gpbShinkokuKbn)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblNami1)
        Me.Controls.Add(Me.txtNendoDateFrom)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Controls.Add(Me.lblNendo)
        Me.Controls.Add(Me.lblPeriod)
        Me.Controls.Add(Me.lblTukiSu)
        Me.Controls.Add(Me.txtNendoDateTo)
        Me.Controls.Add(Me.lblNami2)
        Me.Controls.Add(Me.lblTukiSuMsg1)
        Me.Controls.Add(Me.lblTsukiTanni1)
        Me.Controls.Add(Me.lblTsukiTanni2)
        Me.Name = "frmHtsBasicInfoEntry"
        Me.Controls.SetChildIndex(Me.lblTsukiTanni2, 0)
        Me.Controls.SetChildIndex(Me.lblTsukiTanni1, 0)
        Me.Controls.SetChildIndex(Me.lblTukiSuMsg1, 0)
        Me.Controls.SetChildIndex(Me.lblNami2, 0)
        Me.Controls.SetChildIndex(Me.txtNendoDateTo, 0)
        Me.Controls.SetChildIndex(Me.lblTukiSu, 0)
        Me.Controls.SetChildIndex(Me.lblPeriod, 0)
        Me.Controls.SetChildIndex(Me.lblNendo, 0)
        Me.Controls.SetChildIndex(Me.lblMainTitle, 0)
        Me.Controls.SetChildIndex(Me.txtNendoDateFrom, 0)
        Me.Controls.SetChildIndex(Me.lblNami1, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.gpbShinkokuKbn, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.txtJigyoNendoTsukiRoundUp, 0)
        Me.Controls.SetChildIndex(Me.txtJigyoNendoTsukiRoundDown, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader2, 0)
        Me.Controls.SetChildIndex(Me.txtChukanCalcDateFrom, 0)
        Me.Controls.SetChildIndex(Me.txtChukanCalcDateTo, 0)
        Me.Controls.SetChildIndex(Me.gpbHiChushoHojinKbn, 0)
        Me.Controls.SetChildIndex(Me.lblTukiSuMsg2, 0)
        Me.Controls.SetChildIndex(Me.gpbHojinKbn, 0)
        Me.Controls.SetChildIndex(Me.gpbZenkikijungaku, 0)
        Me.pnlHojinKbn.ResumeLayout(False)
        Me.pnlShinkoku.ResumeLayout(False)
        CType(Me.txtNendoDateFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNendoDateTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpbHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHojinKbn.ResumeLayout(False)
        CType(Me.chkFutsuHojinIppanShadanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKoekiHojinKoekiShadanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkKoekiHojinIppanShadanKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShinkokuKbn.ResumeLayout(False)
        CType(Me.txtJigyoNendoTsukiRoundUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTsukiRoundDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHiChushoHojinKbn.ResumeLayout(False)
        CType(Me.chkHiChushoHojinKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbZenkikijungaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZenkikijungaku.ResumeLayout(False)
        CType(Me.txtKaisanShihonkin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
