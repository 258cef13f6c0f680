Partial Class frmHtsShinkokushoChihoCx20x03Output
    Inherits Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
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
    Friend WithEvents lblKomokuPrint As Framework.UI.JalnorexLabel
    Friend WithEvents txtTeishutsuGengo As Framework.UI.JalnorexDateTimeEditor2

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.SuspendLayout()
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
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(8, 568)
        Me.pnlPrintShurui.Visible = False
        '
        'optMultiPage
        '
        Me.optMultiPage.Enabled = True
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 528)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'optSinglePage
        '
        Me.optSinglePage.Enabled = True
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "市町村"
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
        Me.pnlNengappi.Location = New System.Drawing.Point(5, 208)
        Me.pnlNengappi.Name = "pnlNengappi"
        Me.pnlNengappi.Size = New System.Drawing.Size(480, 32)
        Me.pnlNengappi.TabIndex = 3
        '
        'txtTeishutsuGengo
        '
        Me.txtTeishutsuGengo.Day = 0
        Me.txtTeishutsuGengo.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Heisei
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
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTeishutsuDay.Appearance = Appearance22
        Me.lblTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuDay.Location = New System.Drawing.Point(331, 6)
        Me.lblTeishutsuDay.Name = "lblTeishutsuDay"
        Me.lblTeishutsuDay.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuDay.TabIndex = 6
        Me.lblTeishutsuDay.Text = "日"
        '
        'txtTeishutsuDay
        '
        Me.txtTeishutsuDay.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTeishutsuDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.EditMode = GrapeCity.Win.Input.EditMode.Flexible
        Me.txtTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.Location = New System.Drawing.Point(300, 6)
        Me.txtTeishutsuDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.Name = "txtTeishutsuDay"
        Me.txtTeishutsuDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuDay.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.TabIndex = 5
        Me.txtTeishutsuDay.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTeishutsuDay.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeishutsuDay.Value = Nothing
        Me.txtTeishutsuDay.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'lblTeishutsuMonth
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblTeishutsuMonth.Appearance = Appearance23
        Me.lblTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuMonth.Location = New System.Drawing.Point(279, 6)
        Me.lblTeishutsuMonth.Name = "lblTeishutsuMonth"
        Me.lblTeishutsuMonth.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuMonth.TabIndex = 4
        Me.lblTeishutsuMonth.Text = "月"
        '
        'txtTeishutsuMonth
        '
        Me.txtTeishutsuMonth.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTeishutsuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.Location = New System.Drawing.Point(250, 6)
        Me.txtTeishutsuMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.Name = "txtTeishutsuMonth"
        Me.txtTeishutsuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.TabIndex = 3
        Me.txtTeishutsuMonth.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTeishutsuMonth.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeishutsuMonth.Value = Nothing
        Me.txtTeishutsuMonth.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'lblTeishutsuYear
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTeishutsuYear.Appearance = Appearance24
        Me.lblTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuYear.Location = New System.Drawing.Point(230, 6)
        Me.lblTeishutsuYear.Name = "lblTeishutsuYear"
        Me.lblTeishutsuYear.Size = New System.Drawing.Size(24, 21)
        Me.lblTeishutsuYear.TabIndex = 2
        Me.lblTeishutsuYear.Text = "年"
        '
        'txtTeishutsuYear
        '
        Me.txtTeishutsuYear.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtTeishutsuYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.Location = New System.Drawing.Point(199, 6)
        Me.txtTeishutsuYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.Name = "txtTeishutsuYear"
        Me.txtTeishutsuYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTeishutsuYear.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.TabIndex = 1
        Me.txtTeishutsuYear.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTeishutsuYear.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTeishutsuYear.Value = Nothing
        Me.txtTeishutsuYear.ValueSign = GrapeCity.Win.Input.ValueSign.Positive
        '
        'lblTeishutsuNengappi
        '
        Me.lblTeishutsuNengappi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeishutsuNengappi.Location = New System.Drawing.Point(16, 8)
        Me.lblTeishutsuNengappi.Name = "lblTeishutsuNengappi"
        Me.lblTeishutsuNengappi.Size = New System.Drawing.Size(120, 16)
        Me.lblTeishutsuNengappi.TabIndex = 0
        Me.lblTeishutsuNengappi.Text = "提出年月日  ："
        '
        'gpbKomokuPrint
        '
        Me.gpbKomokuPrint.Controls.Add(Me.lblKomokuPrint)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint1)
        Me.gpbKomokuPrint.Controls.Add(Me.optKomokuPrint2)
        Me.gpbKomokuPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance25.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = Appearance25
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(8, 248)
        Me.gpbKomokuPrint.Name = "gpbKomokuPrint"
        Me.gpbKomokuPrint.Size = New System.Drawing.Size(472, 80)
        Me.gpbKomokuPrint.TabIndex = 17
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
        Me.optKomokuPrint1.TabIndex = 0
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
        'frmHtsShinkokushoChihoCx20x03Output
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Name = "frmHtsShinkokushoChihoCx20x03Output"
        Me.OutputOrderDirection = Framework.Report.Engine.frmFwkPrintShijiBase.Direction.TateYoko
        Me.ReportNameCaption = "都道府県名：市町村名"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "申告書出力（第二十号の三様式）"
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
        Me.ResumeLayout(False)

    End Sub

End Class
