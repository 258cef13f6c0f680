<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HtsBase
  Inherits Framework.UI.FormBase

  'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Windows フォーム デザイナで必要です。
  Private components As System.ComponentModel.IContainer

  Protected Friend WithEvents uclBaseFunction As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
  Friend WithEvents UclHtsHeader1 As uclHtsHeader
  Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
  Friend WithEvents gpbKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
  Protected Friend WithEvents btnAffirmation As Jalnorex.Pap05.Framework.UI.JalnorexButton
  Friend WithEvents uclBaseHeader1 As Framework.UI.JalnorexHeaderControl
  Friend WithEvents staBase As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
  Friend WithEvents uclBaseHeader2 As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl

  '注意:  以下のプロシージャは Windows フォーム デザイナで必要です。
  'Windows フォーム デザイナを使用して変更できます。  
  'コード エディタを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
    Me.uclBaseHeader1 = New Framework.UI.JalnorexHeaderControl()
    Me.staBase = New Framework.UI.JalnorexStatusBar()
    Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl()
    Me.uclBaseHeader2 = New Framework.UI.JalnorexHeaderControl()
    Me.UclHtsHeader1 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
    Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
    Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
    Me.btnAffirmation = New Framework.UI.JalnorexButton()
    CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.gpbKoteiGuide.SuspendLayout()
    Me.SuspendLayout()
    '
    'uclBaseHeader1
    '
    Me.uclBaseHeader1.ActiveSubSystem = ""
    Me.uclBaseHeader1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.uclBaseHeader1.BackColor = System.Drawing.Color.White
    Me.uclBaseHeader1.ColumnColor = System.Drawing.Color.White
    Me.uclBaseHeader1.IsDisplayBtnTodokede = False
    Me.uclBaseHeader1.IsKanendo = False
    Me.uclBaseHeader1.KanendoImage = Nothing
    Me.uclBaseHeader1.KomonKubun = 1
    Me.uclBaseHeader1.KomonName = ""
    Me.uclBaseHeader1.KomonNumber = ""
    Me.uclBaseHeader1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.uclBaseHeader1.Location = New System.Drawing.Point(0, 0)
    Me.uclBaseHeader1.Name = "uclBaseHeader1"
    Me.uclBaseHeader1.NendoFrom = ""
    Me.uclBaseHeader1.NendoTo = ""
    Me.uclBaseHeader1.Size = New System.Drawing.Size(1016, 36)
    Me.uclBaseHeader1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.uclBaseHeader1.TabIndex = 0
    Me.uclBaseHeader1.TabStop = False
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
    Me.uclBaseFunction.F10KeyText = Nothing
    Me.uclBaseFunction.F10ToolTipText = Nothing
    Me.uclBaseFunction.F11KeyText = Nothing
    Me.uclBaseFunction.F11ToolTipText = Nothing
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
    Me.uclBaseFunction.SF12KeyText = Nothing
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
    'uclBaseHeader2
    '
    Me.uclBaseHeader2.ActiveSubSystem = ""
    Me.uclBaseHeader2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.uclBaseHeader2.BackColor = System.Drawing.Color.White
    Me.uclBaseHeader2.ColumnColor = System.Drawing.Color.White
    Me.uclBaseHeader2.IsKanendo = False
    Me.uclBaseHeader2.KanendoImage = Nothing
    Me.uclBaseHeader2.KomonKubun = 1
    Me.uclBaseHeader2.KomonName = ""
    Me.uclBaseHeader2.KomonNumber = ""
    Me.uclBaseHeader2.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.uclBaseHeader2.Location = New System.Drawing.Point(0, 0)
    Me.uclBaseHeader2.Name = "uclBaseHeader2"
    Me.uclBaseHeader2.NendoFrom = ""
    Me.uclBaseHeader2.NendoTo = ""
    Me.uclBaseHeader2.Size = New System.Drawing.Size(1016, 36)
    Me.uclBaseHeader2.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.uclBaseHeader2.TabIndex = 3
    Me.uclBaseHeader2.TabStop = False
    '
    'UclHtsHeader1
    '
    Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
    Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
    Me.UclHtsHeader1.Name = "UclHtsHeader1"
    Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
    Me.UclHtsHeader1.TabIndex = 4
    Me.UclHtsHeader1.TabStop = False
    '
    'gpbKoteiGuide
    '
    Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
    Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
    Appearance3.ForeColor = System.Drawing.Color.Blue
    Me.gpbKoteiGuide.HeaderAppearance = Appearance3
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
    'btnAffirmation
    '
    Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Appearance4.TextHAlignAsString = "Center"
    Appearance4.TextVAlignAsString = "Middle"
    Me.btnAffirmation.Appearance = Appearance4
    Me.btnAffirmation.BackColorInternal = System.Drawing.SystemColors.ControlLight
    Me.btnAffirmation.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
    Me.btnAffirmation.Name = "btnAffirmation"
    Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
    Me.btnAffirmation.TabIndex = 71
    Me.btnAffirmation.Text = "確認"
    Me.btnAffirmation.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
    '
    'HtsBase
    '
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
    Me.ClientSize = New System.Drawing.Size(1016, 696)
    Me.Controls.Add(Me.btnAffirmation)
    Me.Controls.Add(Me.gpbKoteiGuide)
    Me.Controls.Add(Me.UclHtsHeader1)
    Me.Controls.Add(Me.uclBaseHeader2)
    Me.Controls.Add(Me.uclBaseHeader1)
    Me.Controls.Add(Me.uclBaseFunction)
    Me.Controls.Add(Me.staBase)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Name = "HtsBase"
    CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
    Me.gpbKoteiGuide.ResumeLayout(False)
    Me.ResumeLayout(False)

  End Sub

End Class
