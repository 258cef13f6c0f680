Partial Class frmHtsOCROutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsOCROutput))
        Me.pnlNengappi = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtTeishutsuGengo = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2()
        Me.lblTeishutsuDay = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTeishutsuDay = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuMonth = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTeishutsuMonth = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuYear = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTeishutsuYear = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTeishutsuNengappi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKomokuPrint = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKomokuPrint = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optKomokuPrint1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKomokuPrint2 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlMsg = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblMsg = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMsgOcr27 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblMsgOcr27 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMsgChihoShuturyoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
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
        Me.pnlMsg.SuspendLayout()
        Me.pnlMsgOcr27.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 255)
        Me.JalnorexPanel2.TabIndex = 6
        '
        'optPreview
        '
        Me.optPreview.Location = New System.Drawing.Point(219, 4)
        '
        'optDirectPrint
        '
        Me.optDirectPrint.TabIndex = 1
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.TabIndex = 3
        '
        'optFormPrint
        '
        Me.optFormPrint.TabIndex = 2
        '
        'optPrintOut
        '
        Me.optPrintOut.Location = New System.Drawing.Point(134, 4)
        '
        'optPdf
        '
        Me.optPdf.Location = New System.Drawing.Point(335, 4)
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Location = New System.Drawing.Point(5, 144)
        Me.pnlOutputShurui.TabIndex = 0
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(8, 181)
        Me.pnlPrintShurui.TabIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Location = New System.Drawing.Point(6, 5)
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(24, 510)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(24, 560)
        Me.JalnorexPanel1.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "出力様式"
        Me.uclFunction.Location = New System.Drawing.Point(0, 679)
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 717)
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
        Me.pnlNengappi.Location = New System.Drawing.Point(7, 213)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 2
        '
        'txtTeishutsuGengo
        '
        Me.txtTeishutsuGengo.Day = 0
        Me.txtTeishutsuGengo.DefaultEra = Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Reiwa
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
        Me.txtTeishutsuDay.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTeishutsuDay.DisabledBackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.txtTeishutsuDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.Location = New System.Drawing.Point(300, 6)
        Me.txtTeishutsuDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.Name = "txtTeishutsuDay"
        Me.txtTeishutsuDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuDay.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.TabIndex = 4
        Me.txtTeishutsuDay.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtTeishutsuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTeishutsuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.txtTeishutsuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.Location = New System.Drawing.Point(250, 6)
        Me.txtTeishutsuMonth.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTeishutsuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.Name = "txtTeishutsuMonth"
        Me.txtTeishutsuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.TabIndex = 3
        Me.txtTeishutsuMonth.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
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
        Me.txtTeishutsuYear.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtTeishutsuYear.DisabledBackColor = System.Drawing.Color.FromArgb(237, 242, 242)
        Me.txtTeishutsuYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.Location = New System.Drawing.Point(199, 6)
        Me.txtTeishutsuYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.Name = "txtTeishutsuYear"
        Me.txtTeishutsuYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.DoNothing, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuYear.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.TabIndex = 2
        Me.txtTeishutsuYear.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTeishutsuYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTeishutsuYear.Value = Nothing
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.JustifyFull = True
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(5, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(132, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提出年月日："
        '
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance4
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(8, 247)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 3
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
        Me.optKomokuPrint1.TabIndex = 5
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
        Me.optKomokuPrint2.TabIndex = 6
        Me.optKomokuPrint2.Text = "全ての項目を印刷"
        '
        'pnlMsg
        '
        Me.pnlMsg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMsg.BackColor = System.Drawing.SystemColors.Control
        Me.pnlMsg.Controls.Add(Me.lblMsg)
        Me.pnlMsg.Location = New System.Drawing.Point(8, 580)
        Me.pnlMsg.Name = "pnlMsg"
        Me.pnlMsg.Size = New System.Drawing.Size(992, 104)
        Me.pnlMsg.TabIndex = 12
        '
        'lblMsg
        '
        Me.lblMsg.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblMsg.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsg.Location = New System.Drawing.Point(6, 8)
        Me.lblMsg.Name = "lblMsg"
        Me.lblMsg.Size = New System.Drawing.Size(982, 92)
        Me.lblMsg.TabIndex = 12
        Me.lblMsg.Text = resources.GetString("lblMsg.Text")
        '
        'pnlMsgOcr27
        '
        Me.pnlMsgOcr27.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMsgOcr27.BackColor = System.Drawing.SystemColors.Control
        Me.pnlMsgOcr27.Controls.Add(Me.lblMsgOcr27)
        Me.pnlMsgOcr27.Location = New System.Drawing.Point(0, 526)
        Me.pnlMsgOcr27.Name = "pnlMsgOcr27"
        Me.pnlMsgOcr27.Size = New System.Drawing.Size(992, 56)
        Me.pnlMsgOcr27.TabIndex = 13
        '
        'lblMsgOcr27
        '
        Me.lblMsgOcr27.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblMsgOcr27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsgOcr27.Location = New System.Drawing.Point(20, 6)
        Me.lblMsgOcr27.Name = "lblMsgOcr27"
        Me.lblMsgOcr27.Size = New System.Drawing.Size(952, 48)
        Me.lblMsgOcr27.TabIndex = 12
        Me.lblMsgOcr27.Tag = ""
        Me.lblMsgOcr27.Text = "※「印刷の種類」で""フォーム印刷""を選択して「第六号様式（東京都様式）　大阪府分」を出力すると、東京都の様式の「第六号様式」" & vbCrLf & "　に大阪府のデータが出力され、「第六号様式（東京都様式）　千葉県分」を出力すると、東京都の様式の「第六号様式」に千葉県分の" & vbCrLf & "　データが出力されます。（東京都の「第六号様式」で、大阪府や千葉県へ提出可能です。）"
        '
        'lblMsgChihoShuturyoku
        '
        Me.lblMsgChihoShuturyoku.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMsgChihoShuturyoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMsgChihoShuturyoku.Location = New System.Drawing.Point(20, 492)
        Me.lblMsgChihoShuturyoku.Name = "lblMsgChihoShuturyoku"
        Me.lblMsgChihoShuturyoku.Size = New System.Drawing.Size(947, 32)
        Me.lblMsgChihoShuturyoku.TabIndex = 19
        Me.lblMsgChihoShuturyoku.Text = "※『第六号様式』の「所在地」欄に出力する住所を変更（法人税納税地⇒事業所住所）する場合、または、代表者氏名・経理責任者" & vbCrLf & "　を出力する場合は［F6：出力様式]を選択し、印刷所在地や代表者氏名・経理責任者の設定を変更してください。"
        '
        'frmHtsOCROutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 740)
        Me.Controls.Add(Me.lblMsgChihoShuturyoku)
        Me.Controls.Add(Me.pnlMsgOcr27)
        Me.Controls.Add(Me.pnlMsg)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Etc1Caption = "提出用写し"
        Me.Etc1Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HikaeVisible = False
        Me.JimushoHikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmHtsOCROutput"
        Me.OutputOrderDirection = Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.Text = "OCR帳表印刷（法人税・地方税）"
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.gpbKomokuPrint, 0)
        Me.Controls.SetChildIndex(Me.pnlMsg, 0)
        Me.Controls.SetChildIndex(Me.pnlMsgOcr27, 0)
        Me.Controls.SetChildIndex(Me.lblMsgChihoShuturyoku, 0)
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
        Me.pnlMsg.ResumeLayout(False)
        Me.pnlMsgOcr27.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents pnlNengappi As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuDay As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuDay As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuMonth As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuMonth As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuYear As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuYear As Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuNengappi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomokuPrint As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlMsg As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblMsg As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents pnlMsgOcr27 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents lblMsgOcr27 As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblMsgChihoShuturyoku As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuGengo As Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblKomokuPrint As Jalnorex.Pap05.Framework.UI.JalnorexLabel
End Class
