Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Infragistics.Win.Misc
Imports Infragistics.Win.UltraWinEditors

Partial Class frmHtsShinkokushoChihoCx06Output
    Inherits frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents pnlNengappi As JalnorexPanel
    Friend WithEvents lblTeishutsuDay As JalnorexLabel
    Friend WithEvents txtTeishutsuDay As JalnorexNumericEditor
    Friend WithEvents lblTeishutsuMonth As JalnorexLabel
    Friend WithEvents txtTeishutsuMonth As JalnorexNumericEditor
    Friend WithEvents lblTeishutsuYear As JalnorexLabel
    Friend WithEvents txtTeishutsuYear As JalnorexNumericEditor
    Friend WithEvents lblTeishutsuNengappi As JalnorexLabel
    Friend WithEvents gpbKomokuPrint As JalnorexGroupBox
    Friend WithEvents optKomokuPrint1 As JalnorexRadioButton
    Friend WithEvents optKomokuPrint2 As JalnorexRadioButton
    Friend WithEvents lblKomokuPrint As JalnorexLabel
    Friend WithEvents txtTeishutsuGengo As JalnorexDateTimeEditor2

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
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
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 576)
        Me.pnlPrintShurui.Visible = False
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(8, 536)
        Me.pnlDuplex.Visible = False
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 176)
        Me.JalnorexPanel1.TabIndex = 2
        '
        'uclFunction
        '
        Me.uclFunction.F6KeyText = "都道府県"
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
        Me.txtTeishutsuGengo.DefaultEra = Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.Gengo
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
        appearance1.TextVAlignAsString = "Middle"
        Me.lblTeishutsuDay.Appearance = appearance1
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
        Me.txtTeishutsuDay.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTeishutsuDay.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuDay.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.EditMode = CType(2, GrapeCity.Win.Input.EditMode)
        Me.txtTeishutsuDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuDay.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuDay.Location = New System.Drawing.Point(300, 6)
        Me.txtTeishutsuDay.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuDay.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuDay.Name = "txtTeishutsuDay"
        Me.txtTeishutsuDay.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTeishutsuDay.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuDay.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuDay.TabIndex = 5
        Me.txtTeishutsuDay.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTeishutsuDay.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTeishutsuDay.Value = CType(Nothing, Object)
        Me.txtTeishutsuDay.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'lblTeishutsuMonth
        '
        appearance2.TextVAlignAsString = "Middle"
        Me.lblTeishutsuMonth.Appearance = appearance2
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
        Me.txtTeishutsuMonth.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTeishutsuMonth.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuMonth.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuMonth.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuMonth.Location = New System.Drawing.Point(250, 6)
        Me.txtTeishutsuMonth.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuMonth.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuMonth.Name = "txtTeishutsuMonth"
        Me.txtTeishutsuMonth.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTeishutsuMonth.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuMonth.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuMonth.TabIndex = 4
        Me.txtTeishutsuMonth.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTeishutsuMonth.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTeishutsuMonth.Value = CType(Nothing, Object)
        Me.txtTeishutsuMonth.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
        '
        'lblTeishutsuYear
        '
        appearance3.TextVAlignAsString = "Middle"
        Me.lblTeishutsuYear.Appearance = appearance3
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
        Me.txtTeishutsuYear.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTeishutsuYear.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtTeishutsuYear.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTeishutsuYear.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtTeishutsuYear.Location = New System.Drawing.Point(199, 6)
        Me.txtTeishutsuYear.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtTeishutsuYear.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTeishutsuYear.Name = "txtTeishutsuYear"
        Me.txtTeishutsuYear.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTeishutsuYear.Size = New System.Drawing.Size(24, 20)
        Me.txtTeishutsuYear.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTeishutsuYear.TabIndex = 3
        Me.txtTeishutsuYear.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTeishutsuYear.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTeishutsuYear.Value = CType(Nothing, Object)
        Me.txtTeishutsuYear.ValueSign = CType(1, GrapeCity.Win.Input.ValueSign)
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
        appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKomokuPrint.HeaderAppearance = appearance4
        Me.gpbKomokuPrint.Location = New System.Drawing.Point(8, 248)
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
        'frmHtsShinkokushoChihoCx06Output
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbKomokuPrint)
        Me.Controls.Add(Me.pnlNengappi)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JumenVisible = False
        Me.Name = "frmHtsShinkokushoChihoCx06Output"
        Me.OutputOrderDirection = Jalnorex.Pap05.Framework.Report.Engine.frmFwkPrintShijiBase.Direction.Vertical
        Me.ReportNameCaption = "都道府県名：帳表名称"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "申告書出力（第六号様式）"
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
