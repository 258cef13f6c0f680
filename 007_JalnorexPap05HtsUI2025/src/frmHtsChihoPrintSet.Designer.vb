Partial Class frmHtsChihoPrintSet
    Inherits Jalnorex.Pap05.Framework.UI.FormBase

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents uclHeader As Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
    Friend WithEvents JalnorexPanel1 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexLine1 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine2 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine3 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine4 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine5 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine6 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexLine7 As Jalnorex.Pap05.Framework.UI.JalnorexLine
    Friend WithEvents JalnorexPanel2 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel3 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents JalnorexPanel4 As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents gpbShutsuryokuYoshiki As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblInsatsuShozaichi As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblDaihyoshaName As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblKeirisekininsha As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents optJigyosho As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optHojin As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDaihyoNo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDaihyoYes As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optDihyoHonsha As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeiriNo As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeiriYes As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optKeiriHonsha As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents JalnorexStatusBar1 As Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
    Friend WithEvents JalnorexFunctionControl1 As Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents gpbChihoForeignZeiChohyo As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents optChihoForeignZeiChohyoKbn1 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents optChihoForeignZeiChohyoKbn0 As Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
    Friend WithEvents SqlCommand1 As System.Data.SqlClient.SqlCommand

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim UltraGroupBoxAppearanceBase1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceBase1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceBase2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim AppearanceBase3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim UltraGroupBoxAppearanceBase20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.uclHeader = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
        Me.gpbShutsuryokuYoshiki = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.JalnorexPanel1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblInsatsuShozaichi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKeirisekininsha = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblDaihyoshaName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexPanel2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optJigyosho = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optHojin = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.JalnorexPanel3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optDaihyoNo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optDaihyoYes = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optDihyoHonsha = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.JalnorexPanel4 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.optKeiriNo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKeiriYes = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKeiriHonsha = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.JalnorexStatusBar1 = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
        Me.JalnorexFunctionControl1 = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.SqlCommand1 = New System.Data.SqlClient.SqlCommand
        Me.gpbChihoForeignZeiChohyo = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.optChihoForeignZeiChohyoKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optChihoForeignZeiChohyoKbn0 = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        CType(Me.gpbShutsuryokuYoshiki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbShutsuryokuYoshiki.SuspendLayout()
        Me.JalnorexPanel1.SuspendLayout()
        Me.JalnorexPanel2.SuspendLayout()
        Me.JalnorexPanel3.SuspendLayout()
        Me.JalnorexPanel4.SuspendLayout()
        CType(Me.gpbChihoForeignZeiChohyo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbChihoForeignZeiChohyo.SuspendLayout()
        Me.SuspendLayout()
        '
        'uclHeader
        '
        Me.uclHeader.ActiveSubSystem = ""
        Me.uclHeader.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.uclHeader.BackColor = System.Drawing.Color.White
        Me.uclHeader.ColumnColor = System.Drawing.Color.White
        Me.uclHeader.IsKanendo = False
        Me.uclHeader.KanendoImage = Nothing
        Me.uclHeader.KomonKubun = 1
        Me.uclHeader.KomonName = ""
        Me.uclHeader.KomonNumber = ""
        Me.uclHeader.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHeader.Location = New System.Drawing.Point(0, 0)
        Me.uclHeader.Name = "uclHeader"
        Me.uclHeader.NendoFrom = ""
        Me.uclHeader.NendoTo = ""
        Me.uclHeader.Size = New System.Drawing.Size(1016, 36)
        Me.uclHeader.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.uclHeader.TabIndex = 7
        Me.uclHeader.TabStop = False
        '
        'gpbShutsuryokuYoshiki
        '
        Me.gpbShutsuryokuYoshiki.Controls.Add(Me.JalnorexPanel1)
        Me.gpbShutsuryokuYoshiki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UltraGroupBoxAppearanceBase1.ForeColor = System.Drawing.Color.Blue
        Me.gpbShutsuryokuYoshiki.HeaderAppearance = UltraGroupBoxAppearanceBase1
        Me.gpbShutsuryokuYoshiki.Location = New System.Drawing.Point(32, 64)
        Me.gpbShutsuryokuYoshiki.Name = "gpbShutsuryokuYoshiki"
        Me.gpbShutsuryokuYoshiki.Size = New System.Drawing.Size(595, 175)
        Me.gpbShutsuryokuYoshiki.TabIndex = 0
        Me.gpbShutsuryokuYoshiki.Text = "地方税申告書出力様式設定"
        Me.gpbShutsuryokuYoshiki.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'JalnorexPanel1
        '
        Me.JalnorexPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine7)
        Me.JalnorexPanel1.Controls.Add(Me.lblInsatsuShozaichi)
        Me.JalnorexPanel1.Controls.Add(Me.lblKeirisekininsha)
        Me.JalnorexPanel1.Controls.Add(Me.lblDaihyoshaName)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine6)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine5)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine4)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexLine1)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexPanel2)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexPanel3)
        Me.JalnorexPanel1.Controls.Add(Me.JalnorexPanel4)
        Me.JalnorexPanel1.Location = New System.Drawing.Point(16, 29)
        Me.JalnorexPanel1.Name = "JalnorexPanel1"
        Me.JalnorexPanel1.Size = New System.Drawing.Size(561, 124)
        Me.JalnorexPanel1.TabIndex = 0
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(560, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 123)
        Me.JalnorexLine7.TabIndex = 14
        Me.JalnorexLine7.TabStop = False
        '
        'lblInsatsuShozaichi
        '
        AppearanceBase1.TextVAlignAsString = "Middle"
        Me.lblInsatsuShozaichi.Appearance = AppearanceBase1
        Me.lblInsatsuShozaichi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblInsatsuShozaichi.Location = New System.Drawing.Point(1, 1)
        Me.lblInsatsuShozaichi.Name = "lblInsatsuShozaichi"
        Me.lblInsatsuShozaichi.Size = New System.Drawing.Size(272, 40)
        Me.lblInsatsuShozaichi.TabIndex = 4
        Me.lblInsatsuShozaichi.Text = "印刷所在地はどちらを出力しますか？"
        '
        'lblKeirisekininsha
        '
        AppearanceBase2.TextVAlignAsString = "Middle"
        Me.lblKeirisekininsha.Appearance = AppearanceBase2
        Me.lblKeirisekininsha.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeirisekininsha.Location = New System.Drawing.Point(1, 83)
        Me.lblKeirisekininsha.Name = "lblKeirisekininsha"
        Me.lblKeirisekininsha.Size = New System.Drawing.Size(272, 40)
        Me.lblKeirisekininsha.TabIndex = 8
        Me.lblKeirisekininsha.Text = "経理責任者は出力しますか？"
        '
        'lblDaihyoshaName
        '
        AppearanceBase3.TextVAlignAsString = "Middle"
        Me.lblDaihyoshaName.Appearance = AppearanceBase3
        Me.lblDaihyoshaName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaihyoshaName.Location = New System.Drawing.Point(1, 42)
        Me.lblDaihyoshaName.Name = "lblDaihyoshaName"
        Me.lblDaihyoshaName.Size = New System.Drawing.Size(272, 40)
        Me.lblDaihyoshaName.TabIndex = 6
        Me.lblDaihyoshaName.Text = "代表者氏名は出力しますか？"
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine6.Location = New System.Drawing.Point(1, 82)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(559, 1)
        Me.JalnorexLine6.TabIndex = 7
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 41)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(560, 1)
        Me.JalnorexLine5.TabIndex = 5
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(273, 1)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine4.TabIndex = 3
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(0, 1)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine3.TabIndex = 2
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 123)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(560, 1)
        Me.JalnorexLine2.TabIndex = 1
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(560, 1)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexPanel2
        '
        Me.JalnorexPanel2.Controls.Add(Me.optJigyosho)
        Me.JalnorexPanel2.Controls.Add(Me.optHojin)
        Me.JalnorexPanel2.Location = New System.Drawing.Point(273, 0)
        Me.JalnorexPanel2.Name = "JalnorexPanel2"
        Me.JalnorexPanel2.Size = New System.Drawing.Size(288, 42)
        Me.JalnorexPanel2.TabIndex = 2
        '
        'optJigyosho
        '
        Me.optJigyosho.Location = New System.Drawing.Point(143, 1)
        Me.optJigyosho.Name = "optJigyosho"
        Me.optJigyosho.Size = New System.Drawing.Size(120, 40)
        Me.optJigyosho.TabIndex = 2
        Me.optJigyosho.Text = "事業所住所"
        '
        'optHojin
        '
        Me.optHojin.Checked = True
        Me.optHojin.Location = New System.Drawing.Point(16, 1)
        Me.optHojin.Name = "optHojin"
        Me.optHojin.Size = New System.Drawing.Size(120, 40)
        Me.optHojin.TabIndex = 1
        Me.optHojin.TabStop = True
        Me.optHojin.Text = "法人税納税地"
        '
        'JalnorexPanel3
        '
        Me.JalnorexPanel3.Controls.Add(Me.optDaihyoNo)
        Me.JalnorexPanel3.Controls.Add(Me.optDaihyoYes)
        Me.JalnorexPanel3.Controls.Add(Me.optDihyoHonsha)
        Me.JalnorexPanel3.Location = New System.Drawing.Point(273, 41)
        Me.JalnorexPanel3.Name = "JalnorexPanel3"
        Me.JalnorexPanel3.Size = New System.Drawing.Size(288, 42)
        Me.JalnorexPanel3.TabIndex = 4
        '
        'optDaihyoNo
        '
        Me.optDaihyoNo.Location = New System.Drawing.Point(208, 1)
        Me.optDaihyoNo.Name = "optDaihyoNo"
        Me.optDaihyoNo.Size = New System.Drawing.Size(72, 40)
        Me.optDaihyoNo.TabIndex = 5
        Me.optDaihyoNo.Text = "しない"
        '
        'optDaihyoYes
        '
        Me.optDaihyoYes.Location = New System.Drawing.Point(143, 1)
        Me.optDaihyoYes.Name = "optDaihyoYes"
        Me.optDaihyoYes.Size = New System.Drawing.Size(56, 40)
        Me.optDaihyoYes.TabIndex = 4
        Me.optDaihyoYes.Text = "する"
        '
        'optDihyoHonsha
        '
        Me.optDihyoHonsha.Checked = True
        Me.optDihyoHonsha.Location = New System.Drawing.Point(16, 1)
        Me.optDihyoHonsha.Name = "optDihyoHonsha"
        Me.optDihyoHonsha.Size = New System.Drawing.Size(120, 40)
        Me.optDihyoHonsha.TabIndex = 3
        Me.optDihyoHonsha.TabStop = True
        Me.optDihyoHonsha.Text = "本社のみ自署"
        '
        'JalnorexPanel4
        '
        Me.JalnorexPanel4.Controls.Add(Me.optKeiriNo)
        Me.JalnorexPanel4.Controls.Add(Me.optKeiriYes)
        Me.JalnorexPanel4.Controls.Add(Me.optKeiriHonsha)
        Me.JalnorexPanel4.Location = New System.Drawing.Point(273, 82)
        Me.JalnorexPanel4.Name = "JalnorexPanel4"
        Me.JalnorexPanel4.Size = New System.Drawing.Size(288, 42)
        Me.JalnorexPanel4.TabIndex = 5
        '
        'optKeiriNo
        '
        Me.optKeiriNo.Location = New System.Drawing.Point(208, 1)
        Me.optKeiriNo.Name = "optKeiriNo"
        Me.optKeiriNo.Size = New System.Drawing.Size(72, 40)
        Me.optKeiriNo.TabIndex = 8
        Me.optKeiriNo.Text = "しない"
        '
        'optKeiriYes
        '
        Me.optKeiriYes.Location = New System.Drawing.Point(143, 1)
        Me.optKeiriYes.Name = "optKeiriYes"
        Me.optKeiriYes.Size = New System.Drawing.Size(56, 40)
        Me.optKeiriYes.TabIndex = 7
        Me.optKeiriYes.Text = "する"
        '
        'optKeiriHonsha
        '
        Me.optKeiriHonsha.Checked = True
        Me.optKeiriHonsha.Location = New System.Drawing.Point(16, 1)
        Me.optKeiriHonsha.Name = "optKeiriHonsha"
        Me.optKeiriHonsha.Size = New System.Drawing.Size(120, 40)
        Me.optKeiriHonsha.TabIndex = 6
        Me.optKeiriHonsha.TabStop = True
        Me.optKeiriHonsha.Text = "本社のみ自署"
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 672)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 24)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 8
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F12KeyText = "閉じる"
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 634)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF12Enabled = False
        Me.JalnorexFunctionControl1.SF1KeyText = "項目ﾍﾙﾌﾟ"
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 9
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'SqlConnection1
        '
        Me.SqlConnection1.ConnectionString = "workstation id=dbserver.example;packet size=4096;integrated security=SSPI;data source=""dbserver.example" & _
            "\MSSQL2K"";persist security info=False;initial catalog=Pap05DB"
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'SqlCommand1
        '
        Me.SqlCommand1.Connection = Me.SqlConnection1
        '
        'gpbChihoForeignZeiChohyo
        '
        Me.gpbChihoForeignZeiChohyo.Controls.Add(Me.optChihoForeignZeiChohyoKbn1)
        Me.gpbChihoForeignZeiChohyo.Controls.Add(Me.optChihoForeignZeiChohyoKbn0)
        Me.gpbChihoForeignZeiChohyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        UltraGroupBoxAppearanceBase20.ForeColor = System.Drawing.Color.Blue
        Me.gpbChihoForeignZeiChohyo.HeaderAppearance = UltraGroupBoxAppearanceBase20
        Me.gpbChihoForeignZeiChohyo.Location = New System.Drawing.Point(32, 262)
        Me.gpbChihoForeignZeiChohyo.Name = "gpbChihoForeignZeiChohyo"
        Me.gpbChihoForeignZeiChohyo.Size = New System.Drawing.Size(595, 130)
        Me.gpbChihoForeignZeiChohyo.TabIndex = 1
        Me.gpbChihoForeignZeiChohyo.Text = "地方税外国税額帳表設定"
        Me.gpbChihoForeignZeiChohyo.ViewStyle = Infragistics.Win.Misc.GroupBoxViewStyle.Office2003
        '
        'optChihoForeignZeiChohyoKbn1
        '
        Me.optChihoForeignZeiChohyoKbn1.AutoSize = True
        Me.optChihoForeignZeiChohyoKbn1.Location = New System.Drawing.Point(17, 82)
        Me.optChihoForeignZeiChohyoKbn1.Name = "optChihoForeignZeiChohyoKbn1"
        Me.optChihoForeignZeiChohyoKbn1.Size = New System.Drawing.Size(217, 19)
        Me.optChihoForeignZeiChohyoKbn1.TabIndex = 0
        Me.optChihoForeignZeiChohyoKbn1.Text = "第七号の二様式（その２）"
        Me.optChihoForeignZeiChohyoKbn1.UseVisualStyleBackColor = True
        '
        'optChihoForeignZeiChohyoKbn0
        '
        Me.optChihoForeignZeiChohyoKbn0.AutoSize = True
        Me.optChihoForeignZeiChohyoKbn0.Location = New System.Drawing.Point(17, 35)
        Me.optChihoForeignZeiChohyoKbn0.Name = "optChihoForeignZeiChohyoKbn0"
        Me.optChihoForeignZeiChohyoKbn0.Size = New System.Drawing.Size(217, 19)
        Me.optChihoForeignZeiChohyoKbn0.TabIndex = 0
        Me.optChihoForeignZeiChohyoKbn0.Text = "第七号の二様式（その１）"
        Me.optChihoForeignZeiChohyoKbn0.UseVisualStyleBackColor = True
        '
        'frmHtsChihoPrintSet
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.gpbChihoForeignZeiChohyo)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.gpbShutsuryokuYoshiki)
        Me.Controls.Add(Me.uclHeader)
        Me.Name = "frmHtsChihoPrintSet"
        Me.Text = "出力様式設定"
        CType(Me.gpbShutsuryokuYoshiki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbShutsuryokuYoshiki.ResumeLayout(False)
        Me.JalnorexPanel1.ResumeLayout(False)
        Me.JalnorexPanel2.ResumeLayout(False)
        Me.JalnorexPanel3.ResumeLayout(False)
        Me.JalnorexPanel4.ResumeLayout(False)
        CType(Me.gpbChihoForeignZeiChohyo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbChihoForeignZeiChohyo.ResumeLayout(False)
        Me.gpbChihoForeignZeiChohyo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
