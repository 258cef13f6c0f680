Partial Class frmHtsShinkokushoChihoOutput
    Inherits Framework.Report.Engine.frmFwkPrintShijiBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnZenShinkokuHyoji = New Framework.UI.JalnorexButton()
        Me.btnDaiRokugouKobetsuShuturyoku = New Framework.UI.JalnorexButton()
        Me.btnDaiNijuugouKobetsuShuturyoku = New Framework.UI.JalnorexButton()
        Me.pnlNengappi = New Framework.UI.JalnorexPanel()
        Me.txtTeishutsuGengo = New Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTeishutsuDay = New Framework.UI.JalnorexLabel()
        Me.txtTeishutsuDay = New Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuMonth = New Framework.UI.JalnorexLabel()
        Me.txtTeishutsuMonth = New Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuYear = New Framework.UI.JalnorexLabel()
        Me.txtTeishutsuYear = New Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuNengappi = New Framework.UI.JalnorexLabel()
        Me.gpbKomokuPrint = New Framework.UI.JalnorexGroupBox()
        Me.lblKomokuPrint = New Framework.UI.JalnorexLabel()
        Me.optKomokuPrint1 = New Framework.UI.JalnorexRadioButton()
        Me.optKomokuPrint2 = New Framework.UI.JalnorexRadioButton()
        Me.lblMsgChihoShuturyoku = New Framework.UI.JalnorexLabel()
        Me.lblOutputHandan = New Framework.UI.JalnorexLinkLabel()
        Me.pnlReportType = New Framework.UI.JalnorexPanel()
        Me.lblReportTypeColon = New Framework.UI.JalnorexLabel()
        Me.optReportTypeWordProcessorInput = New Framework.UI.JalnorexRadioButton()
        Me.optReportTypeShinkokushoInput = New Framework.UI.JalnorexRadioButton()
        Me.optReportTypeAll = New Framework.UI.JalnorexRadioButton()
        Me.lblReportType = New Framework.UI.JalnorexLabel()
        Me.pnlOutputShurui.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.pnlMyNumber.SuspendLayout()
        Me.pnlNengappi.SuspendLayout()
        CType(Me.txtTeishutsuDay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeishutsuMonth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeishutsuYear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKomokuPrint.SuspendLayout()
        Me.pnlReportType.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 500)
        Me.JalnorexPanel2.TabIndex = 8
        '
        'optPreview
        '
        Me.optPreview.TabIndex = 2
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Checked = False
        Me.optDirectPrint.TabStop = False
        '
        'optFormPrint
        '
        Me.optFormPrint.Checked = True
        Me.optFormPrint.TabStop = True
        '
        'optPrintOut
        '
        Me.optPrintOut.TabIndex = 1
        '
        'optPdf
        '
        Me.optPdf.TabIndex = 3
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(0, 576)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.TabIndex = 3
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(0, 536)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 1
        '
        'optSinglePage
        '
        Me.optSinglePage.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F10KeyText = "部数保存"
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'btnZenShinkokuHyoji
        '
        Me.btnZenShinkokuHyoji.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnZenShinkokuHyoji.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnZenShinkokuHyoji.Location = New System.Drawing.Point(8, 426)
        Me.btnZenShinkokuHyoji.Name = "btnZenShinkokuHyoji"
        Me.btnZenShinkokuHyoji.Size = New System.Drawing.Size(152, 32)
        Me.btnZenShinkokuHyoji.TabIndex = 5
        Me.btnZenShinkokuHyoji.Text = "全 申 告 書 表 示"
        Me.btnZenShinkokuHyoji.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDaiRokugouKobetsuShuturyoku
        '
        Me.btnDaiRokugouKobetsuShuturyoku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDaiRokugouKobetsuShuturyoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDaiRokugouKobetsuShuturyoku.Location = New System.Drawing.Point(165, 426)
        Me.btnDaiRokugouKobetsuShuturyoku.Name = "btnDaiRokugouKobetsuShuturyoku"
        Me.btnDaiRokugouKobetsuShuturyoku.Size = New System.Drawing.Size(152, 32)
        Me.btnDaiRokugouKobetsuShuturyoku.TabIndex = 6
        Me.btnDaiRokugouKobetsuShuturyoku.Text = "第六号様式個別出力"
        Me.btnDaiRokugouKobetsuShuturyoku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnDaiNijuugouKobetsuShuturyoku
        '
        Me.btnDaiNijuugouKobetsuShuturyoku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnDaiNijuugouKobetsuShuturyoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDaiNijuugouKobetsuShuturyoku.Location = New System.Drawing.Point(322, 426)
        Me.btnDaiNijuugouKobetsuShuturyoku.Name = "btnDaiNijuugouKobetsuShuturyoku"
        Me.btnDaiNijuugouKobetsuShuturyoku.Size = New System.Drawing.Size(152, 32)
        Me.btnDaiNijuugouKobetsuShuturyoku.TabIndex = 7
        Me.btnDaiNijuugouKobetsuShuturyoku.Text = "第二十号様式個別出力"
        Me.btnDaiNijuugouKobetsuShuturyoku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'pnlNengappi
        '
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuGengo)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuDay)
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuDay)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuMonth)
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuMonth)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuYear)
        Me.pnlNengappi.Controls.Add(Me.txtTeishutsuYear)
        Me.pnlNengappi.Controls.Add(Me.lblTeishutsuNengappi)
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 208)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 2
        '
        'txtTeishutsuGengo
        '
        Me.txtTeishutsuGengo.Day = 0
        Me.txtTeishutsuGengo.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.令和
        Me.txtTeishutsuGengo.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuGengo.Era = "令和"
        Me.txtTeishutsuGengo.EraNumber = 5
        Me.txtTeishutsuGengo.EraRangeDate = New Date(CType(0, Long))
        Me.txtTeishutsuGengo.EraSetting = True
        Me.txtTeishutsuGengo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtTeishutsuGengo.Location = New System.Drawing.Point(135, 6)
        Me.txtTeishutsuGengo.Month = 0
        Me.txtTeishutsuGengo.Name = "txtTeishutsuGengo"
        Me.txtTeishutsuGengo.Size = New System.Drawing.Size(56, 20)
        Me.txtTeishutsuGengo.TabIndex = 1
        Me.txtTeishutsuGengo.Value = New Date(CType(0, Long))
        Me.txtTeishutsuGengo.VisibleDay = False
        Me.txtTeishutsuGengo.VisibleMonth = False
        Me.txtTeishutsuGengo.VisibleYear = False
        Me.txtTeishutsuGengo.Year = 0
        '
        'lblTeishutsuDay
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTeishutsuDay.Appearance = Appearance1
        Me.lblTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuDay.Location = New System.Drawing.Point(331, 6)
        Me.lblTeishutsuDay.Name = "lblTeishutsuDay"
        Me.lblTeishutsuDay.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuDay.TabIndex = 818
        Me.lblTeishutsuDay.Text = "日"
        '
        'txtTeishutsuDay
        '
        Me.txtTeishutsuDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeishutsuDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.Location = New System.Drawing.Point(300, 6)
        Me.txtTeishutsuDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.Name = "txtTeishutsuDay"
        Me.txtTeishutsuDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuDay.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.TabIndex = 5
        Me.txtTeishutsuDay.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuDay.Value = Nothing
        '
        'lblTeishutsuMonth
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTeishutsuMonth.Appearance = Appearance2
        Me.lblTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuMonth.Location = New System.Drawing.Point(279, 6)
        Me.lblTeishutsuMonth.Name = "lblTeishutsuMonth"
        Me.lblTeishutsuMonth.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuMonth.TabIndex = 816
        Me.lblTeishutsuMonth.Text = "月"
        '
        'txtTeishutsuMonth
        '
        Me.txtTeishutsuMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeishutsuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.Location = New System.Drawing.Point(250, 6)
        Me.txtTeishutsuMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.Name = "txtTeishutsuMonth"
        Me.txtTeishutsuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.TabIndex = 4
        Me.txtTeishutsuMonth.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuMonth.Value = Nothing
        '
        'lblTeishutsuYear
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTeishutsuYear.Appearance = Appearance3
        Me.lblTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuYear.Location = New System.Drawing.Point(230, 6)
        Me.lblTeishutsuYear.Name = "lblTeishutsuYear"
        Me.lblTeishutsuYear.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuYear.TabIndex = 814
        Me.lblTeishutsuYear.Text = "年"
        '
        'txtTeishutsuYear
        '
        Me.txtTeishutsuYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTeishutsuYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.Location = New System.Drawing.Point(199, 6)
        Me.txtTeishutsuYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.Name = "txtTeishutsuYear"
        Me.txtTeishutsuYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuYear.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.TabIndex = 3
        Me.txtTeishutsuYear.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuYear.Value = Nothing
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(16, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(120, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提出年月日  ："
        '
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance4
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(8, 340)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 4
        Me.gpbKomokuPrint.Text = "項目の印刷"
        '
        'lblKomokuPrint
        '
        Me.lblKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuPrint.Location = New System.Drawing.Point(8, 26)
        Me.lblKomokuPrint.Name = "lblKomokuPrint"
        Me.lblKomokuPrint.Size = New System.Drawing.Size(104, 16)
        Me.lblKomokuPrint.TabIndex = 10
        Me.lblKomokuPrint.Text = "項目の印刷："
        '
        'optKomokuPrint1
        '
        Me.optKomokuPrint1.Checked = True
        Me.optKomokuPrint1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKomokuPrint1.Location = New System.Drawing.Point(112, 24)
        Me.optKomokuPrint1.Name = "optKomokuPrint1"
        Me.optKomokuPrint1.Size = New System.Drawing.Size(352, 24)
        Me.optKomokuPrint1.TabIndex = 6
        Me.optKomokuPrint1.TabStop = True
        Me.optKomokuPrint1.Text = "『F7：項目設定』の印字有無の設定情報に従う"
        '
        'optKomokuPrint2
        '
        Me.optKomokuPrint2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKomokuPrint2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optKomokuPrint2.Location = New System.Drawing.Point(112, 48)
        Me.optKomokuPrint2.Name = "optKomokuPrint2"
        Me.optKomokuPrint2.Size = New System.Drawing.Size(176, 24)
        Me.optKomokuPrint2.TabIndex = 1
        Me.optKomokuPrint2.Text = "全ての項目を印刷"
        '
        'lblMsgChihoShuturyoku
        '
        Me.lblMsgChihoShuturyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsgChihoShuturyoku.Location = New System.Drawing.Point(50, 592)
        Me.lblMsgChihoShuturyoku.Name = "lblMsgChihoShuturyoku"
        Me.lblMsgChihoShuturyoku.Size = New System.Drawing.Size(947, 32)
        Me.lblMsgChihoShuturyoku.TabIndex = 11
        Me.lblMsgChihoShuturyoku.Text = "※『第六号様式』『第二十号様式』の「所在地」欄に出力する住所を変更（法人税納税地" & _
    "⇒事業所住所）する場合、または、代表者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　氏名・経理責任者を出力する場合は［F6：出力様" & _
    "式]を選択し、印刷所在地や代表者氏名・経理責任者の設定を変更してください。"
        '
        'lblOutputHandan
        '
        Me.lblOutputHandan.AutoSize = True
        Me.lblOutputHandan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOutputHandan.Location = New System.Drawing.Point(21, 472)
        Me.lblOutputHandan.Name = "lblOutputHandan"
        Me.lblOutputHandan.Size = New System.Drawing.Size(172, 15)
        Me.lblOutputHandan.TabIndex = 8
        Me.lblOutputHandan.TabStop = True
        Me.lblOutputHandan.Text = "【ヘルプ】帳表の出力判断"
        '
        'pnlReportType
        '
        Me.pnlReportType.Controls.Add(Me.lblReportTypeColon)
        Me.pnlReportType.Controls.Add(Me.optReportTypeWordProcessorInput)
        Me.pnlReportType.Controls.Add(Me.optReportTypeShinkokushoInput)
        Me.pnlReportType.Controls.Add(Me.optReportTypeAll)
        Me.pnlReportType.Controls.Add(Me.lblReportType)
        Me.pnlReportType.Location = New System.Drawing.Point(5, 247)
        Me.pnlReportType.Name = "pnlReportType"
        Me.pnlReportType.Size = New System.Drawing.Size(480, 92)
        Me.pnlReportType.TabIndex = 3
        '
        'lblReportTypeColon
        '
        Appearance5.TextHAlignAsString = "Center"
        Me.lblReportTypeColon.Appearance = Appearance5
        Me.lblReportTypeColon.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReportTypeColon.Location = New System.Drawing.Point(122, 6)
        Me.lblReportTypeColon.Name = "lblReportTypeColon"
        Me.lblReportTypeColon.Size = New System.Drawing.Size(7, 16)
        Me.lblReportTypeColon.TabIndex = 5
        Me.lblReportTypeColon.Text = "："
        '
        'optReportTypeWordProcessorInput
        '
        Me.optReportTypeWordProcessorInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optReportTypeWordProcessorInput.Location = New System.Drawing.Point(132, 63)
        Me.optReportTypeWordProcessorInput.Name = "optReportTypeWordProcessorInput"
        Me.optReportTypeWordProcessorInput.Size = New System.Drawing.Size(340, 24)
        Me.optReportTypeWordProcessorInput.TabIndex = 2
        Me.optReportTypeWordProcessorInput.Text = "ワープロ形式入力で入力可能な帳表のみ"
        '
        'optReportTypeShinkokushoInput
        '
        Me.optReportTypeShinkokushoInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optReportTypeShinkokushoInput.Location = New System.Drawing.Point(132, 33)
        Me.optReportTypeShinkokushoInput.Name = "optReportTypeShinkokushoInput"
        Me.optReportTypeShinkokushoInput.Size = New System.Drawing.Size(340, 24)
        Me.optReportTypeShinkokushoInput.TabIndex = 1
        Me.optReportTypeShinkokushoInput.Text = "申告書入力で入力可能な帳表のみ"
        '
        'optReportTypeAll
        '
        Me.optReportTypeAll.Checked = True
        Me.optReportTypeAll.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optReportTypeAll.Location = New System.Drawing.Point(132, 3)
        Me.optReportTypeAll.Name = "optReportTypeAll"
        Me.optReportTypeAll.Size = New System.Drawing.Size(340, 24)
        Me.optReportTypeAll.TabIndex = 0
        Me.optReportTypeAll.TabStop = True
        Me.optReportTypeAll.Text = "すべて"
        '
        'lblReportType
        '
        Me.lblReportType.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReportType.JustifyFull = True
        Me.lblReportType.Location = New System.Drawing.Point(4, 6)
        Me.lblReportType.Name = "lblReportType"
        Me.lblReportType.Size = New System.Drawing.Size(117, 16)
        Me.lblReportType.TabIndex = 10
        Me.lblReportType.Text = "出力帳表"
        '
        'frmHtsShinkokushoChihoOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.pnlReportType)
        Me.Controls.Add(Me.lblOutputHandan)
        Me.Controls.Add(Me.lblMsgChihoShuturyoku)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Controls.Add(Me.btnDaiNijuugouKobetsuShuturyoku)
        Me.Controls.Add(Me.btnDaiRokugouKobetsuShuturyoku)
        Me.Controls.Add(Me.btnZenShinkokuHyoji)
        Me.Etc1Caption = "入力用"
        Me.Etc1Visible = True
        Me.Etc2Caption = "写し用"
        Me.Etc2Visible = True
        Me.JumenVisible = False
        Me.Name = "frmHtsShinkokushoChihoOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.OrderTb
        Me.Text = "申告書出力（地方税）"
        Me.Controls.SetChildIndex(Me.btnZenShinkokuHyoji, 0)
        Me.Controls.SetChildIndex(Me.btnDaiRokugouKobetsuShuturyoku, 0)
        Me.Controls.SetChildIndex(Me.btnDaiNijuugouKobetsuShuturyoku, 0)
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.gpbKomokuPrint, 0)
        Me.Controls.SetChildIndex(Me.lblMsgChihoShuturyoku, 0)
        Me.Controls.SetChildIndex(Me.lblOutputHandan, 0)
        Me.Controls.SetChildIndex(Me.pnlMyNumber, 0)
        Me.Controls.SetChildIndex(Me.JalnorexStatusBar1, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel1, 0)
        Me.Controls.SetChildIndex(Me.btnAllClear, 0)
        Me.Controls.SetChildIndex(Me.pnlDuplex, 0)
        Me.Controls.SetChildIndex(Me.pnlOutputShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexGroupBox1, 0)
        Me.Controls.SetChildIndex(Me.pnlPrintShurui, 0)
        Me.Controls.SetChildIndex(Me.JalnorexPanel2, 0)
        Me.Controls.SetChildIndex(Me.uclHeader, 0)
        Me.Controls.SetChildIndex(Me.uclFunction, 0)
        Me.Controls.SetChildIndex(Me.btnAllSelect, 0)
        Me.Controls.SetChildIndex(Me.pnlReportType, 0)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.pnlMyNumber.ResumeLayout(False)
        Me.pnlNengappi.ResumeLayout(False)
        CType(Me.txtTeishutsuDay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeishutsuMonth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTeishutsuYear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKomokuPrint, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKomokuPrint.ResumeLayout(False)
        Me.pnlReportType.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
