Partial Class frmHtsNoufuListOutput
    Inherits Framework.Report.Engine.frmFwkPrintShijiBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.JalnorexPanel1.SuspendLayout()
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDuplex.SuspendLayout()
        Me.pnlPrintShurui.SuspendLayout()
        Me.pnlOutputShurui.SuspendLayout()
        Me.SuspendLayout()
        '
        'optPreview
        '
        Me.optPreview.Name = "optPreview"
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.Location = New System.Drawing.Point(5, 170)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        '
        'optExcel
        '
        Me.optExcel.Name = "optExcel"
        Me.optExcel.Visible = True
        '
        'JalnorexGroupBox1
        '
        Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
        '
        'optDirectPrint
        '
        Me.optDirectPrint.Name = "optDirectPrint"
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 552)
        Me.JalnorexPanel2.TabStop = True
        '
        'optAutoDuplex
        '
        Me.optAutoDuplex.Name = "optAutoDuplex"
        '
        'optDirectPrintA3
        '
        Me.optDirectPrintA3.Name = "optDirectPrintA3"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        '
        'optSinglePage
        '
        Me.optSinglePage.Name = "optSinglePage"
        '
        'lblMultiPage
        '
        Me.lblMultiPage.Name = "lblMultiPage"
        '
        'pnlDuplex
        '
        Me.pnlDuplex.Location = New System.Drawing.Point(5, 496)
        Me.pnlDuplex.Name = "pnlDuplex"
        Me.pnlDuplex.TabStop = False
        Me.pnlDuplex.Visible = False
        '
        'optManualDuplex
        '
        Me.optManualDuplex.Name = "optManualDuplex"
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Name = "btnAllSelect"
        '
        'lblDuplex
        '
        Me.lblDuplex.Name = "lblDuplex"
        '
        'lblOutput
        '
        Me.lblOutput.Name = "lblOutput"
        '
        'lblPrint
        '
        Me.lblPrint.Name = "lblPrint"
        '
        'uclFunction
        '
        Me.uclFunction.F2KeyText = "全選択"
        Me.uclFunction.F3KeyText = "全ｸﾘｱ"
        Me.uclFunction.F7Enabled = False
        Me.uclFunction.F7KeyText = ""
        Me.uclFunction.Name = "uclFunction"
        Me.uclFunction.SF12KeyText = "全終了"
        Me.uclFunction.SF1KeyText = "項目ヘルプ"
        '
        'uclHeader
        '
        Me.uclHeader.IsDisplayBtnTodokede = True
        Me.uclHeader.Name = "uclHeader"
        '
        'btnAllClear
        '
        Me.btnAllClear.Name = "btnAllClear"
        '
        'optSimplex
        '
        Me.optSimplex.Name = "optSimplex"
        '
        'pnlPrintShurui
        '
        Me.pnlPrintShurui.Location = New System.Drawing.Point(5, 464)
        Me.pnlPrintShurui.Name = "pnlPrintShurui"
        Me.pnlPrintShurui.TabStop = False
        Me.pnlPrintShurui.Visible = False
        '
        'pnlOutputShurui
        '
        Me.pnlOutputShurui.Name = "pnlOutputShurui"
        '
        'optPdf
        '
        Me.optPdf.Name = "optPdf"
        '
        'optMultiPage
        '
        Me.optMultiPage.Name = "optMultiPage"
        '
        'optPrintOut
        '
        Me.optPrintOut.Name = "optPrintOut"
        '
        'optFormPrint
        '
        Me.optFormPrint.Name = "optFormPrint"
        '
        'frmHtsNoufuListOutput
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.HikaeVisible = False
        Me.JumenVisible = False
        Me.Name = "frmHtsNoufuListOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TeishutsuVisible = False
        Me.Text = "納付税額一覧表出力"
        Me.JalnorexPanel1.ResumeLayout(False)
        CType(Me.JalnorexGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDuplex.ResumeLayout(False)
        Me.pnlPrintShurui.ResumeLayout(False)
        Me.pnlOutputShurui.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
