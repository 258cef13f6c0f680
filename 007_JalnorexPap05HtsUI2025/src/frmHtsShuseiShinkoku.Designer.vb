Partial Class frmHtsShuseiShinkoku
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents JalnorexHeaderControl1 As Framework.UI.JalnorexHeaderControl
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKakutei1 As Framework.UI.JalnorexLabel
    Friend WithEvents UclHtsHeader1 As Hts.UI2025.uclHtsHeader
    Friend WithEvents JalnorexStatusBar1 As Framework.UI.JalnorexStatusBar
    Friend WithEvents JalnorexFunctionControl1 As Framework.UI.JalnorexFunctionControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexHeaderControl1 = New Framework.UI.JalnorexHeaderControl()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblKakutei1 = New Framework.UI.JalnorexLabel()
        Me.UclHtsHeader1 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
        Me.JalnorexStatusBar1 = New Framework.UI.JalnorexStatusBar()
        Me.JalnorexFunctionControl1 = New Framework.UI.JalnorexFunctionControl()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.SupportThemes = False
        Me.gpbKoteiGuide.TabIndex = 1190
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
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 0
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 1191
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(104, 16)
        Me.lblTitle.TabIndex = 1192
        Me.lblTitle.Text = "修正申告処理"
        '
        'lblKakutei1
        '
        Me.lblKakutei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakutei1.JustifyFull = True
        Me.lblKakutei1.Location = New System.Drawing.Point(215, 100)
        Me.lblKakutei1.Name = "lblKakutei1"
        Me.lblKakutei1.Size = New System.Drawing.Size(410, 16)
        Me.lblKakutei1.TabIndex = 1193
        Me.lblKakutei1.Text = "修正申告前の確定申告データの保存をおこないます。"
        '
        'UclHtsHeader1
        '
        Me.UclHtsHeader1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
        Me.UclHtsHeader1.Name = "UclHtsHeader1"
        Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader1.TabIndex = 1196
        Me.UclHtsHeader1.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 1197
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "開始"
        Me.JalnorexFunctionControl1.F12KeyText = "終了"
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 636)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 1198
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'frmHtsShuseiShinkoku
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Controls.Add(Me.lblKakutei1)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Name = "frmHtsShuseiShinkoku"
        Me.Text = "修正申告処理"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
