<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsTyukankakuteiiko
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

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

    Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents uclBaseHeader As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents gpdTyukankakuteiiko As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents UclHtsHeader1 As Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
    Friend WithEvents optYoteishinkoku As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKarikessan As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    Friend WithEvents lblMessage As Jalnorex.Pap05.Framework.UI.JalnorexLabel

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.uclBaseHeader = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpdTyukankakuteiiko = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.optYoteishinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKarikessan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.UclHtsHeader1 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader
        Me.JalnorexStatusBar1 = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
        Me.uclBaseFunction = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
        Me.lblMessage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        CType(Me.gpdTyukankakuteiiko, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdTyukankakuteiiko.SuspendLayout()
        Me.SuspendLayout()
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance33.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance33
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
        Me.lblKoteiGuide.Text = "中間申告時の法人税額等を確定申告のデータとして移行します。"
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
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
        Me.uclBaseHeader.TabIndex = 1191
        Me.uclBaseHeader.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(312, 17)
        Me.lblTitle.TabIndex = 1192
        Me.lblTitle.Text = "中間→確定へのデータ移行処理"
        '
        'gpdTyukankakuteiiko
        '
        Me.gpdTyukankakuteiiko.Controls.Add(Me.optYoteishinkoku)
        Me.gpdTyukankakuteiiko.Controls.Add(Me.optKarikessan)
        Me.gpdTyukankakuteiiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance34.ForeColor = System.Drawing.Color.Blue
        Me.gpdTyukankakuteiiko.HeaderAppearance = Appearance34
        Me.gpdTyukankakuteiiko.Location = New System.Drawing.Point(64, 80)
        Me.gpdTyukankakuteiiko.Name = "gpdTyukankakuteiiko"
        Me.gpdTyukankakuteiiko.Size = New System.Drawing.Size(200, 104)
        Me.gpdTyukankakuteiiko.SupportThemes = False
        Me.gpdTyukankakuteiiko.TabIndex = 1193
        Me.gpdTyukankakuteiiko.Text = "移行する中間申告データ"
        Me.gpdTyukankakuteiiko.ViewStyle = CType(1, Infragistics.Win.Misc.GroupBoxViewStyle)
        '
        'optYoteishinkoku
        '
        Me.optYoteishinkoku.Checked = True
        Me.optYoteishinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optYoteishinkoku.Location = New System.Drawing.Point(27, 67)
        Me.optYoteishinkoku.Name = "optYoteishinkoku"
        Me.optYoteishinkoku.Size = New System.Drawing.Size(104, 22)
        Me.optYoteishinkoku.TabIndex = 1
        Me.optYoteishinkoku.TabStop = True
        Me.optYoteishinkoku.Text = "予定申告"
        '
        'optKarikessan
        '
        Me.optKarikessan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKarikessan.Location = New System.Drawing.Point(27, 30)
        Me.optKarikessan.Name = "optKarikessan"
        Me.optKarikessan.Size = New System.Drawing.Size(104, 22)
        Me.optKarikessan.TabIndex = 0
        Me.optKarikessan.Text = "仮決算"
        '
        'UclHtsHeader1
        '
        Me.UclHtsHeader1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
        Me.UclHtsHeader1.Name = "UclHtsHeader1"
        Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader1.TabIndex = 1194
        Me.UclHtsHeader1.TabStop = False
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 674)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 22)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 1195
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "開始"
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 636)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12KeyText = "全終了"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 1196
        Me.uclBaseFunction.TabStop = False
        '
        'lblMessage
        '
        Me.lblMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage.Location = New System.Drawing.Point(87, 209)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(656, 56)
        Me.lblMessage.TabIndex = 1197
        Me.lblMessage.Text = "※注意※" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　仮決算による中間申告がおこなえな" & _
            "かった場合は、「予定申告」を選択してください。"
        '
        'frmHtsTyukankakuteiiko
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblMessage)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Controls.Add(Me.gpdTyukankakuteiiko)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Name = "frmHtsTyukankakuteiiko"
        Me.Text = "中間→確定へのデータ移行処理"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        CType(Me.gpdTyukankakuteiiko, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdTyukankakuteiiko.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
