<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsExcelExportImportBase
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.staBase = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
        Me.uclBaseFunction = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
        Me.uclBaseHeader = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.btnStart = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'staBase
        '
        Me.staBase.Location = New System.Drawing.Point(0, 673)
        Me.staBase.Name = "staBase"
        Me.staBase.Size = New System.Drawing.Size(1016, 23)
        Me.staBase.StatusPanelLoad = ""
        Me.staBase.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F10ToolTipText = Nothing
        Me.uclBaseFunction.F11KeyText = Nothing
        Me.uclBaseFunction.F11ToolTipText = Nothing
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.F12ToolTipText = Nothing
        Me.uclBaseFunction.F1ToolTipText = Nothing
        Me.uclBaseFunction.F2KeyText = Nothing
        Me.uclBaseFunction.F2ToolTipText = Nothing
        Me.uclBaseFunction.F3KeyText = Nothing
        Me.uclBaseFunction.F3ToolTipText = Nothing
        Me.uclBaseFunction.F4KeyText = Nothing
        Me.uclBaseFunction.F4ToolTipText = Nothing
        Me.uclBaseFunction.F5KeyText = Nothing
        Me.uclBaseFunction.F5ToolTipText = Nothing
        Me.uclBaseFunction.F6ToolTipText = Nothing
        Me.uclBaseFunction.F7ToolTipText = Nothing
        Me.uclBaseFunction.F8ToolTipText = Nothing
        Me.uclBaseFunction.F9KeyText = Nothing
        Me.uclBaseFunction.F9ToolTipText = Nothing
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 635)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF10KeyText = Nothing
        Me.uclBaseFunction.SF11KeyText = Nothing
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.SF1KeyText = Nothing
        Me.uclBaseFunction.SF2KeyText = Nothing
        Me.uclBaseFunction.SF3KeyText = Nothing
        Me.uclBaseFunction.SF4KeyText = Nothing
        Me.uclBaseFunction.SF5KeyText = Nothing
        Me.uclBaseFunction.SF6KeyText = Nothing
        Me.uclBaseFunction.SF7KeyText = Nothing
        Me.uclBaseFunction.SF8KeyText = Nothing
        Me.uclBaseFunction.SF9KeyText = Nothing
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 2
        Me.uclBaseFunction.TabStop = False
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
        Me.uclBaseHeader.TabIndex = 3
        Me.uclBaseHeader.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance7
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.TabIndex = 70
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(881, 69)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'btnStart
        '
        Me.btnStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.btnStart.Appearance = appearance8
        Me.btnStart.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnStart.ExecuteEnterClick = False
        Me.btnStart.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStart.Location = New System.Drawing.Point(910, 580)
        Me.btnStart.MoveShiftEnter = True
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(88, 32)
        Me.btnStart.TabIndex = 100
        Me.btnStart.Text = "開始"
        Me.btnStart.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'frmHtsExcelExportImportBase
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staBase)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "frmHtsExcelExportImportBase"
        Me.Text = "frmHtsExcelExportImportBase"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Protected Friend WithEvents uclBaseFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Protected Friend WithEvents btnStart As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents staBase As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseHeader As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl

End Class
