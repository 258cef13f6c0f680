Partial Class frmHtsJigyoshoInfoInyo
    Inherits Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents gpbKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents btnAffirmation As Framework.UI.JalnorexButton
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents lblKomonsakiInfo As Framework.UI.JalnorexLabel
    Friend WithEvents dgdKomonsakiInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtKomonsakiInfo As Framework.UI.JalnorexSheetEx
    Friend WithEvents lblHojinChihoInfo As Framework.UI.JalnorexLabel
    Friend WithEvents dgdHojinChihoInfo As GrapeCity.Win.ElTabelle.WorkBook
    Friend WithEvents shtHojinChihoInfo As Framework.UI.JalnorexSheetEx
    Friend WithEvents gpbInyoSentaku As Framework.UI.JalnorexGroupBox
    Friend WithEvents chk6Go As Framework.UI.JalnorexCheckEditor
    Friend WithEvents gpbChui As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblChui1 As Framework.UI.JalnorexLabel
    Friend WithEvents lblChui2 As Framework.UI.JalnorexLabel
    Friend WithEvents pnlHojinChihoInfo As Framework.UI.JalnorexPanel
    Friend WithEvents picKomonsakiInfo As Framework.UI.JalnorexPictureBox
    Friend WithEvents uclBaseHeader As Framework.UI.JalnorexHeaderControl
    Friend WithEvents staJigyoshoInfoInyo As Framework.UI.JalnorexStatusBar
    Friend WithEvents uclBaseFunction As Framework.UI.JalnorexFunctionControl
    Friend WithEvents UclHtsHeader1 As uclHtsHeader

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHtsJigyoshoInfoInyo))
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.uclBaseHeader = New Framework.UI.JalnorexHeaderControl()
        Me.staJigyoshoInfoInyo = New Framework.UI.JalnorexStatusBar()
        Me.uclBaseFunction = New Framework.UI.JalnorexFunctionControl()
        Me.gpbKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.btnAffirmation = New Framework.UI.JalnorexButton()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.lblKomonsakiInfo = New Framework.UI.JalnorexLabel()
        Me.dgdKomonsakiInfo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKomonsakiInfo = New Framework.UI.JalnorexSheetEx()
        Me.lblHojinChihoInfo = New Framework.UI.JalnorexLabel()
        Me.dgdHojinChihoInfo = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtHojinChihoInfo = New Framework.UI.JalnorexSheetEx()
        Me.gpbInyoSentaku = New Framework.UI.JalnorexGroupBox()
        Me.chk6Go = New Framework.UI.JalnorexCheckEditor()
        Me.gpbChui = New Framework.UI.JalnorexGroupBox()
        Me.lblChui2 = New Framework.UI.JalnorexLabel()
        Me.lblChui1 = New Framework.UI.JalnorexLabel()
        Me.pnlHojinChihoInfo = New Framework.UI.JalnorexPanel()
        Me.picKomonsakiInfo = New Framework.UI.JalnorexPictureBox()
        Me.UclHtsHeader1 = New uclHtsHeader()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.dgdKomonsakiInfo.SuspendLayout()
        CType(Me.shtKomonsakiInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdHojinChihoInfo.SuspendLayout()
        CType(Me.shtHojinChihoInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbInyoSentaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbInyoSentaku.SuspendLayout()
        CType(Me.gpbChui, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChui.SuspendLayout()
        Me.pnlHojinChihoInfo.SuspendLayout()
        Me.SuspendLayout()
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
        Me.uclBaseHeader.TabIndex = 0
        Me.uclBaseHeader.TabStop = False
        '
        'staJigyoshoInfoInyo
        '
        Me.staJigyoshoInfoInyo.Location = New System.Drawing.Point(0, 680)
        Me.staJigyoshoInfoInyo.Name = "staJigyoshoInfoInyo"
        Me.staJigyoshoInfoInyo.Size = New System.Drawing.Size(1016, 16)
        Me.staJigyoshoInfoInyo.StatusPanelLoad = ""
        Me.staJigyoshoInfoInyo.TabIndex = 1
        '
        'uclBaseFunction
        '
        Me.uclBaseFunction.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.uclBaseFunction.F10KeyText = "引用開始"
        Me.uclBaseFunction.F12KeyText = "終了"
        Me.uclBaseFunction.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.uclBaseFunction.Location = New System.Drawing.Point(0, 642)
        Me.uclBaseFunction.Name = "uclBaseFunction"
        Me.uclBaseFunction.SF12Enabled = False
        Me.uclBaseFunction.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.uclBaseFunction.Size = New System.Drawing.Size(1016, 38)
        Me.uclBaseFunction.TabIndex = 2
        Me.uclBaseFunction.TabStop = False
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColor = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance1
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.SupportThemes = False
        Me.gpbKoteiGuide.TabIndex = 1189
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
        'btnAffirmation
        '
        Me.btnAffirmation.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAffirmation.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAffirmation.Location = New System.Drawing.Point(910, 580)
        Me.btnAffirmation.Name = "btnAffirmation"
        Me.btnAffirmation.Size = New System.Drawing.Size(88, 32)
        Me.btnAffirmation.TabIndex = 2
        Me.btnAffirmation.Text = "確認"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 48)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(160, 16)
        Me.lblTitle.TabIndex = 1191
        Me.lblTitle.Text = "事業所情報一括引用"
        '
        'lblKomonsakiInfo
        '
        Me.lblKomonsakiInfo.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblKomonsakiInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiInfo.ImageTransparentColor = System.Drawing.Color.White
        Me.lblKomonsakiInfo.Location = New System.Drawing.Point(20, 76)
        Me.lblKomonsakiInfo.Name = "lblKomonsakiInfo"
        Me.lblKomonsakiInfo.Size = New System.Drawing.Size(182, 16)
        Me.lblKomonsakiInfo.TabIndex = 1192
        Me.lblKomonsakiInfo.Text = "顧問先情報・事業所情報"
        '
        'dgdKomonsakiInfo
        '
        Me.dgdKomonsakiInfo.AllowTabsResize = False
        Me.dgdKomonsakiInfo.Controls.Add(Me.shtKomonsakiInfo)
        Me.dgdKomonsakiInfo.KeepHighlighted = False
        Me.dgdKomonsakiInfo.Location = New System.Drawing.Point(18, 99)
        Me.dgdKomonsakiInfo.Name = "dgdKomonsakiInfo"
        Me.dgdKomonsakiInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKomonsakiInfo.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdKomonsakiInfo.ShowTabs = False
        Me.dgdKomonsakiInfo.Size = New System.Drawing.Size(344, 442)
        Me.dgdKomonsakiInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKomonsakiInfo.TabIndex = 1
        '
        'shtKomonsakiInfo
        '
        Me.shtKomonsakiInfo.Data = CType(resources.GetObject("shtKomonsakiInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKomonsakiInfo.DisabledBackColor = System.Drawing.SystemColors.GrayText
        Me.shtKomonsakiInfo.FreezeLine = New GrapeCity.Win.ElTabelle.GridLine(CType(6, GrapeCity.Win.ElTabelle.GridLineStyle), System.Drawing.Color.Empty)
        Me.shtKomonsakiInfo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.shtKomonsakiInfo.HelpKind = CType(1, Framework.Data.FwkConst.SheetHelpKind)
        Me.shtKomonsakiInfo.HighlightEditText = True
        Me.shtKomonsakiInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKomonsakiInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKomonsakiInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtKomonsakiInfo.MaxColumns = 2
        Me.shtKomonsakiInfo.MaxRows = 30
        Me.shtKomonsakiInfo.Name = "shtKomonsakiInfo"
        Me.shtKomonsakiInfo.Size = New System.Drawing.Size(323, 438)
        Me.shtKomonsakiInfo.TabIndex = 1
        Me.shtKomonsakiInfo.TabStop = False
        Me.shtKomonsakiInfo.ViewMode = CType(3, GrapeCity.Win.ElTabelle.ViewMode)
        Me.shtKomonsakiInfo.VScrollCount = 1
        '
        'lblHojinChihoInfo
        '
        Me.lblHojinChihoInfo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinChihoInfo.Location = New System.Drawing.Point(12, 4)
        Me.lblHojinChihoInfo.Name = "lblHojinChihoInfo"
        Me.lblHojinChihoInfo.Size = New System.Drawing.Size(152, 16)
        Me.lblHojinChihoInfo.TabIndex = 1194
        Me.lblHojinChihoInfo.Text = "法人地方事業所情報"
        '
        'dgdHojinChihoInfo
        '
        Me.dgdHojinChihoInfo.AllowTabsResize = False
        Me.dgdHojinChihoInfo.Controls.Add(Me.shtHojinChihoInfo)
        Me.dgdHojinChihoInfo.KeepHighlighted = False
        Me.dgdHojinChihoInfo.Location = New System.Drawing.Point(8, 28)
        Me.dgdHojinChihoInfo.Name = "dgdHojinChihoInfo"
        Me.dgdHojinChihoInfo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHojinChihoInfo.ScrollBarStyle = CType(1, GrapeCity.Win.ElTabelle.ScrollBarStyle)
        Me.dgdHojinChihoInfo.ShowTabs = False
        Me.dgdHojinChihoInfo.Size = New System.Drawing.Size(351, 404)
        Me.dgdHojinChihoInfo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdHojinChihoInfo.TabIndex = 2
        '
        'shtHojinChihoInfo
        '
        Me.shtHojinChihoInfo.Data = CType(resources.GetObject("shtHojinChihoInfo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtHojinChihoInfo.DisabledBackColor = System.Drawing.SystemColors.GrayText
        Me.shtHojinChihoInfo.FreezeLine = New GrapeCity.Win.ElTabelle.GridLine(CType(6, GrapeCity.Win.ElTabelle.GridLineStyle), System.Drawing.Color.Empty)
        Me.shtHojinChihoInfo.GrayAreaColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.shtHojinChihoInfo.HelpKind = CType(1, Framework.Data.FwkConst.SheetHelpKind)
        Me.shtHojinChihoInfo.HighlightEditText = True
        Me.shtHojinChihoInfo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtHojinChihoInfo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtHojinChihoInfo.Location = New System.Drawing.Point(2, 2)
        Me.shtHojinChihoInfo.MaxColumns = 2
        Me.shtHojinChihoInfo.MaxRows = 30
        Me.shtHojinChihoInfo.Name = "shtHojinChihoInfo"
        Me.shtHojinChihoInfo.Size = New System.Drawing.Size(330, 400)
        Me.shtHojinChihoInfo.TabIndex = 1
        Me.shtHojinChihoInfo.TabStop = False
        Me.shtHojinChihoInfo.ViewMode = CType(3, GrapeCity.Win.ElTabelle.ViewMode)
        Me.shtHojinChihoInfo.VScrollCount = 1
        '
        'gpbInyoSentaku
        '
        Me.gpbInyoSentaku.Controls.Add(Me.chk6Go)
        Me.gpbInyoSentaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbInyoSentaku.HeaderAppearance = Appearance2
        Me.gpbInyoSentaku.Location = New System.Drawing.Point(795, 120)
        Me.gpbInyoSentaku.Name = "gpbInyoSentaku"
        Me.gpbInyoSentaku.Size = New System.Drawing.Size(216, 64)
        Me.gpbInyoSentaku.SupportThemes = False
        Me.gpbInyoSentaku.TabIndex = 1
        Me.gpbInyoSentaku.Text = "引用先選択"
        '
        'chk6Go
        '
        Me.chk6Go.Location = New System.Drawing.Point(4, 32)
        Me.chk6Go.Name = "chk6Go"
        Me.chk6Go.Size = New System.Drawing.Size(180, 16)
        Me.chk6Go.TabIndex = 0
        Me.chk6Go.Text = "六号様式別表五の三"
        '
        'gpbChui
        '
        Me.gpbChui.Controls.Add(Me.lblChui2)
        Me.gpbChui.Controls.Add(Me.lblChui1)
        Me.gpbChui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbChui.HeaderAppearance = Appearance3
        Me.gpbChui.Location = New System.Drawing.Point(795, 320)
        Me.gpbChui.Name = "gpbChui"
        Me.gpbChui.Size = New System.Drawing.Size(216, 112)
        Me.gpbChui.SupportThemes = False
        Me.gpbChui.TabIndex = 4
        Me.gpbChui.Text = "注意"
        '
        'lblChui2
        '
        Me.lblChui2.Location = New System.Drawing.Point(4, 64)
        Me.lblChui2.Name = "lblChui2"
        Me.lblChui2.Size = New System.Drawing.Size(208, 32)
        Me.lblChui2.TabIndex = 1
        Me.lblChui2.Text = "引用後は各画面で付加情報を追記してください。"
        '
        'lblChui1
        '
        Me.lblChui1.Location = New System.Drawing.Point(4, 32)
        Me.lblChui1.Name = "lblChui1"
        Me.lblChui1.Size = New System.Drawing.Size(208, 32)
        Me.lblChui1.TabIndex = 0
        Me.lblChui1.Text = "引用の際には全て上書きされてきます。"
        '
        'pnlHojinChihoInfo
        '
        Me.pnlHojinChihoInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlHojinChihoInfo.Controls.Add(Me.lblHojinChihoInfo)
        Me.pnlHojinChihoInfo.Controls.Add(Me.dgdHojinChihoInfo)
        Me.pnlHojinChihoInfo.Location = New System.Drawing.Point(428, 96)
        Me.pnlHojinChihoInfo.Name = "pnlHojinChihoInfo"
        Me.pnlHojinChihoInfo.Size = New System.Drawing.Size(360, 428)
        Me.pnlHojinChihoInfo.TabIndex = 2
        Me.pnlHojinChihoInfo.TabStop = True
        '
        'picKomonsakiInfo
        '
        Me.picKomonsakiInfo.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKomonsakiInfo.Image = resources.GetObject("picKomonsakiInfo.Image")
        Me.picKomonsakiInfo.Location = New System.Drawing.Point(10, 72)
        Me.picKomonsakiInfo.Name = "picKomonsakiInfo"
        Me.picKomonsakiInfo.Size = New System.Drawing.Size(420, 480)
        Me.picKomonsakiInfo.TabIndex = 1197
        '
        'UclHtsHeader1
        '
        Me.UclHtsHeader1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UclHtsHeader1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader1.Location = New System.Drawing.Point(855, 38)
        Me.UclHtsHeader1.Name = "UclHtsHeader1"
        Me.UclHtsHeader1.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader1.TabIndex = 1198
        Me.UclHtsHeader1.TabStop = False
        '
        'frmHtsJigyoshoInfoInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.UclHtsHeader1)
        Me.Controls.Add(Me.pnlHojinChihoInfo)
        Me.Controls.Add(Me.gpbInyoSentaku)
        Me.Controls.Add(Me.dgdKomonsakiInfo)
        Me.Controls.Add(Me.lblKomonsakiInfo)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnAffirmation)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.uclBaseFunction)
        Me.Controls.Add(Me.staJigyoshoInfoInyo)
        Me.Controls.Add(Me.uclBaseHeader)
        Me.Controls.Add(Me.gpbChui)
        Me.Controls.Add(Me.picKomonsakiInfo)
        Me.Name = "frmHtsJigyoshoInfoInyo"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "事業所情報一括引用"
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.dgdKomonsakiInfo.ResumeLayout(False)
        CType(Me.shtKomonsakiInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdHojinChihoInfo.ResumeLayout(False)
        CType(Me.shtHojinChihoInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbInyoSentaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbInyoSentaku.ResumeLayout(False)
        CType(Me.gpbChui, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChui.ResumeLayout(False)
        Me.pnlHojinChihoInfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
