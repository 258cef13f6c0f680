<Global.Jalnorex.Pap05.Framework.Library.Attribute.ClassVersionAttribute("11.0.0")> _
Partial Class frmHtsTekiyogakumeisaiOutput
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents pnlNengappi As Framework.UI.JalnorexPanel
    Friend WithEvents lblTeishutsuDay As Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuDay As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuMonth As Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuMonth As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuYear As Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuYear As Framework.UI.JalnorexNumericEditor
    Friend WithEvents lblTeishutsuNengappi As Framework.UI.JalnorexLabel
    Friend WithEvents gpbKomokuPrint As Framework.UI.JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlZeroMeisaiOutput As Framework.UI.JalnorexPanel
    Friend WithEvents lblZeroMeisaiOutput As Framework.UI.JalnorexLabel
    Friend WithEvents optZeroMeisaiOutputNashi As Framework.UI.JalnorexRadioButton
    Friend WithEvents optZeroMeisaiOutputAri As Framework.UI.JalnorexRadioButton
    Friend WithEvents pnlHikaeYoshiki As Framework.UI.JalnorexPanel
    Friend WithEvents lblHikaeYoshiki As Framework.UI.JalnorexLabel
    Friend WithEvents optHikaeYoshikiJalnorexOriginal As Framework.UI.JalnorexRadioButton
    Friend WithEvents optHikaeYoshikiTekiyogakuMeisaisho As Framework.UI.JalnorexRadioButton
    Friend WithEvents gpbHikae As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtTeishutsuGengo As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents lblKomokuPrint As Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.pnlNengappi = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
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
        Me.gpbHikae = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.pnlZeroMeisaiOutput = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblZeroMeisaiOutput = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optZeroMeisaiOutputNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optZeroMeisaiOutputAri = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.pnlHikaeYoshiki = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblHikaeYoshiki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.optHikaeYoshikiJalnorexOriginal = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optHikaeYoshikiTekiyogakuMeisaisho = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.txtTeishutsuGengo = New Framework.UI.JalnorexDateTimeEditor2()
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
        CType(Me.gpbHikae, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHikae.SuspendLayout()
        Me.pnlZeroMeisaiOutput.SuspendLayout()
        Me.pnlHikaeYoshiki.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.TabIndex = 16
        '
        'btnAllSelect
        '
        Me.btnAllSelect.TabIndex = 14
        '
        'btnAllClear
        '
        Me.btnAllClear.TabIndex = 15
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 560)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 592)
        Me.JalnorexPanel1.Visible = False
        '
        'uclFunction
        '
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.SF12KeyText = "全終了"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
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
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 200)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 3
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
        Me.txtTeishutsuDay.ClearAction = GrapeCity.Win.Input.ClearAction.ControlEmpty
        Me.txtTeishutsuDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.Location = New System.Drawing.Point(300, 6)
        Me.txtTeishutsuDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.Name = "txtTeishutsuDay"
        Me.txtTeishutsuDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTeishutsuDay.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuDay.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.TabIndex = 6
        Me.txtTeishutsuDay.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTeishutsuDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuDay.Value = Nothing
        '
        'lblTeishutsuMonth
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTeishutsuMonth.Appearance = Appearance6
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
        Me.txtTeishutsuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.ControlEmpty
        Me.txtTeishutsuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.Location = New System.Drawing.Point(250, 6)
        Me.txtTeishutsuMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.Name = "txtTeishutsuMonth"
        Me.txtTeishutsuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTeishutsuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuMonth.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.TabIndex = 5
        Me.txtTeishutsuMonth.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTeishutsuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuMonth.Value = Nothing
        '
        'lblTeishutsuYear
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTeishutsuYear.Appearance = Appearance7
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
        Me.txtTeishutsuYear.ClearAction = GrapeCity.Win.Input.ClearAction.ControlEmpty
        Me.txtTeishutsuYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.Location = New System.Drawing.Point(199, 6)
        Me.txtTeishutsuYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.Name = "txtTeishutsuYear"
        Me.txtTeishutsuYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.UpdateClipboardNext, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous})
        Me.txtTeishutsuYear.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuYear.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.TabIndex = 4
        Me.txtTeishutsuYear.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtTeishutsuYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTeishutsuYear.Value = Nothing
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(8, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(130, 16)
        Me.lblTeishutsuNengappi.TabIndex = 10
        Me.lblTeishutsuNengappi.Text = "提 出 年 月 日："
        '
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance2
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(8, 475)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 11
        Me.gpbKomokuPrint.Text = "項目の印刷"
        Me.gpbKomokuPrint.Visible = False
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
        Me.optKomokuPrint1.TabIndex = 12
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
        Me.optKomokuPrint2.TabIndex = 13
        Me.optKomokuPrint2.Text = "全ての項目を印刷"
        '
        'gpbHikae
        '
        Me.gpbHikae.Controls.Add(Me.pnlZeroMeisaiOutput)
        Me.gpbHikae.Controls.Add(Me.pnlHikaeYoshiki)
        Me.gpbHikae.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbHikae.HeaderAppearance = Appearance3
        Me.gpbHikae.Location = New System.Drawing.Point(5, 239)
        Me.gpbHikae.Name = "gpbHikae"
        Me.gpbHikae.Size = New System.Drawing.Size(480, 104)
        Me.gpbHikae.TabIndex = 4
        Me.gpbHikae.Text = "控用"
        '
        'pnlZeroMeisaiOutput
        '
        Me.pnlZeroMeisaiOutput.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlZeroMeisaiOutput.Controls.Add(Me.lblZeroMeisaiOutput)
        Me.pnlZeroMeisaiOutput.Controls.Add(Me.optZeroMeisaiOutputNashi)
        Me.pnlZeroMeisaiOutput.Controls.Add(Me.optZeroMeisaiOutputAri)
        Me.pnlZeroMeisaiOutput.Enabled = False
        Me.pnlZeroMeisaiOutput.Location = New System.Drawing.Point(4, 58)
        Me.pnlZeroMeisaiOutput.Name = "pnlZeroMeisaiOutput"
        Me.pnlZeroMeisaiOutput.Size = New System.Drawing.Size(470, 32)
        Me.pnlZeroMeisaiOutput.TabIndex = 8
        '
        'lblZeroMeisaiOutput
        '
        Me.lblZeroMeisaiOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeroMeisaiOutput.Location = New System.Drawing.Point(4, 8)
        Me.lblZeroMeisaiOutput.Name = "lblZeroMeisaiOutput"
        Me.lblZeroMeisaiOutput.Size = New System.Drawing.Size(130, 16)
        Me.lblZeroMeisaiOutput.TabIndex = 10
        Me.lblZeroMeisaiOutput.Text = "０ 円 の 明 細："
        '
        'optZeroMeisaiOutputNashi
        '
        Me.optZeroMeisaiOutputNashi.Checked = True
        Me.optZeroMeisaiOutputNashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZeroMeisaiOutputNashi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optZeroMeisaiOutputNashi.Location = New System.Drawing.Point(138, 4)
        Me.optZeroMeisaiOutputNashi.Name = "optZeroMeisaiOutputNashi"
        Me.optZeroMeisaiOutputNashi.Size = New System.Drawing.Size(141, 25)
        Me.optZeroMeisaiOutputNashi.TabIndex = 9
        Me.optZeroMeisaiOutputNashi.TabStop = True
        Me.optZeroMeisaiOutputNashi.Text = "出力しない"
        '
        'optZeroMeisaiOutputAri
        '
        Me.optZeroMeisaiOutputAri.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optZeroMeisaiOutputAri.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optZeroMeisaiOutputAri.Location = New System.Drawing.Point(290, 4)
        Me.optZeroMeisaiOutputAri.Name = "optZeroMeisaiOutputAri"
        Me.optZeroMeisaiOutputAri.Size = New System.Drawing.Size(170, 25)
        Me.optZeroMeisaiOutputAri.TabIndex = 10
        Me.optZeroMeisaiOutputAri.Text = "出力する"
        '
        'pnlHikaeYoshiki
        '
        Me.pnlHikaeYoshiki.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlHikaeYoshiki.Controls.Add(Me.lblHikaeYoshiki)
        Me.pnlHikaeYoshiki.Controls.Add(Me.optHikaeYoshikiJalnorexOriginal)
        Me.pnlHikaeYoshiki.Controls.Add(Me.optHikaeYoshikiTekiyogakuMeisaisho)
        Me.pnlHikaeYoshiki.Location = New System.Drawing.Point(4, 24)
        Me.pnlHikaeYoshiki.Name = "pnlHikaeYoshiki"
        Me.pnlHikaeYoshiki.Size = New System.Drawing.Size(470, 32)
        Me.pnlHikaeYoshiki.TabIndex = 5
        '
        'lblHikaeYoshiki
        '
        Me.lblHikaeYoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikaeYoshiki.Location = New System.Drawing.Point(4, 8)
        Me.lblHikaeYoshiki.Name = "lblHikaeYoshiki"
        Me.lblHikaeYoshiki.Size = New System.Drawing.Size(130, 16)
        Me.lblHikaeYoshiki.TabIndex = 10
        Me.lblHikaeYoshiki.Text = "控　用　様　式："
        '
        'optHikaeYoshikiJalnorexOriginal
        '
        Me.optHikaeYoshikiJalnorexOriginal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHikaeYoshikiJalnorexOriginal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optHikaeYoshikiJalnorexOriginal.Location = New System.Drawing.Point(290, 4)
        Me.optHikaeYoshikiJalnorexOriginal.Name = "optHikaeYoshikiJalnorexOriginal"
        Me.optHikaeYoshikiJalnorexOriginal.Size = New System.Drawing.Size(170, 25)
        Me.optHikaeYoshikiJalnorexOriginal.TabIndex = 7
        Me.optHikaeYoshikiJalnorexOriginal.Text = "アクメオリジナル"
        '
        'optHikaeYoshikiTekiyogakuMeisaisho
        '
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Checked = True
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHikaeYoshikiTekiyogakuMeisaisho.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Location = New System.Drawing.Point(138, 4)
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Name = "optHikaeYoshikiTekiyogakuMeisaisho"
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Size = New System.Drawing.Size(141, 25)
        Me.optHikaeYoshikiTekiyogakuMeisaisho.TabIndex = 6
        Me.optHikaeYoshikiTekiyogakuMeisaisho.TabStop = True
        Me.optHikaeYoshikiTekiyogakuMeisaisho.Text = "適用額明細書"
        '
        'txtTeishutsuGengo
        '
        Me.txtTeishutsuGengo.Day = 0
        Me.txtTeishutsuGengo.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.ClientSetting
        Me.txtTeishutsuGengo.DefaultValue = New Date(CType(0, Long))
        Me.txtTeishutsuGengo.Era = "譲位"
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
        'frmHtsTekiyogakumeisaiOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbHikae)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.IsKoumokuSettei = False
        Me.JumenVisible = False
        Me.Name = "frmHtsTekiyogakumeisaiOutput"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.normal
        Me.PrintItemVisible = False
        Me.Text = "適用額明細書出力"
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
        Me.Controls.SetChildIndex(Me.pnlNengappi, 0)
        Me.Controls.SetChildIndex(Me.gpbKomokuPrint, 0)
        Me.Controls.SetChildIndex(Me.gpbHikae, 0)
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
        CType(Me.gpbHikae, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHikae.ResumeLayout(False)
        Me.pnlZeroMeisaiOutput.ResumeLayout(False)
        Me.pnlHikaeYoshiki.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
