Partial Public Class frmHtsBeppyoRelationTenki
    Inherits frmHtsBasicTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblMainTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.UclHtsHeader2 = New Jalnorex.Pap05.Hts.UI2025.uclHtsHeader()
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.pnlHtsHojinDozokuRyuho = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.chkTenkiKbn23 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn22 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.lblKomokuName23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel23 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel22 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtShotokuCalcName23 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName22 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName23 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName22 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName21 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName21 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.chkTenkiKbn21 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.lblKomokuName21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel21 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRiekiTsumitateName20 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName20 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.chkTenkiKbn20 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.lblKomokuName20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel20 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiTsumitateName19 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName19 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.chkTenkiKbn19 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.lblKomokuName19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRiekiTsumitateName18 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName18 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.chkTenkiKbn18 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.lblKomokuName18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linSide = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NumberLabel18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtRiekiTsumitateName17 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName17 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName16 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName16 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName15 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName15 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName14 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName14 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKomokuName17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NumberLabel17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NumberLabel16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NumberLabel15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NumberLabel14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.chkTenkiKbn17 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn16 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn15 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn14 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.chkTenkiKbn13 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn12 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn7 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn6 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn3 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn2 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.chkTenkiKbn1 = New Jalnorex.Pap05.Framework.UI.JalnorexCheckEditor()
        Me.txtRiekiTsumitateName13 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName12 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName7 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName6 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName3 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtRiekiTsumitateName1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName13 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName12 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName7 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName6 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName3 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtShotokuCalcName1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblKomokuName13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKomokuName1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NoLabel12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NoLabel7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NoLabel3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.NoLabel2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NoLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTenkiKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTenkiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRiekiTsumitateName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuCalcName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKomokuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNoTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHeader = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine36 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine35 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linBottom = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlScroll.SuspendLayout()
        Me.pnlHtsHojinDozokuRyuho.SuspendLayout()
        CType(Me.chkTenkiKbn23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkTenkiKbn1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRiekiTsumitateName1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuCalcName1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHeader.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 2
        '
        'lblMainTitle
        '
        Me.lblMainTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMainTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblMainTitle.Name = "lblMainTitle"
        Me.lblMainTitle.Size = New System.Drawing.Size(208, 20)
        Me.lblMainTitle.TabIndex = 976
        Me.lblMainTitle.Text = "自動転記機能　別表間の連動"
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 978
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(718, 69)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'UclHtsHeader2
        '
        Me.UclHtsHeader2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.UclHtsHeader2.Location = New System.Drawing.Point(712, 0)
        Me.UclHtsHeader2.Name = "UclHtsHeader2"
        Me.UclHtsHeader2.Size = New System.Drawing.Size(160, 26)
        Me.UclHtsHeader2.TabIndex = 980
        Me.UclHtsHeader2.TabStop = False
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.pnlHtsHojinDozokuRyuho)
        Me.pnlScroll.Location = New System.Drawing.Point(4, 80)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(844, 403)
        Me.pnlScroll.TabIndex = 0
        '
        'pnlHtsHojinDozokuRyuho
        '
        Me.pnlHtsHojinDozokuRyuho.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel20)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblNo19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.linSide)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NumberLabel18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NumberLabel17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NumberLabel16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NumberLabel15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NumberLabel14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.chkTenkiKbn1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtRiekiTsumitateName1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.txtShotokuCalcName1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.lblKomokuName1)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel6)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel3)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel2)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsHojinDozokuRyuho.Controls.Add(Me.NoLabel1)
        Me.pnlHtsHojinDozokuRyuho.Location = New System.Drawing.Point(0, 0)
        Me.pnlHtsHojinDozokuRyuho.Name = "pnlHtsHojinDozokuRyuho"
        Me.pnlHtsHojinDozokuRyuho.Size = New System.Drawing.Size(826, 459)
        Me.pnlHtsHojinDozokuRyuho.TabIndex = 1
        '
        'chkTenkiKbn23
        '
        Me.chkTenkiKbn23.Location = New System.Drawing.Point(253, 438)
        Me.chkTenkiKbn23.Name = "chkTenkiKbn23"
        Me.chkTenkiKbn23.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn23.TabIndex = 54
        '
        'chkTenkiKbn22
        '
        Me.chkTenkiKbn22.Location = New System.Drawing.Point(253, 411)
        Me.chkTenkiKbn22.Name = "chkTenkiKbn22"
        Me.chkTenkiKbn22.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn22.TabIndex = 51
        '
        'lblKomokuName23
        '
        Me.lblKomokuName23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName23.JustifyFull = True
        Me.lblKomokuName23.Location = New System.Drawing.Point(35, 438)
        Me.lblKomokuName23.Name = "lblKomokuName23"
        Me.lblKomokuName23.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName23.TabIndex = 1634
        Me.lblKomokuName23.Text = "災害損失特別勘定取崩超過額"
        '
        'NoLabel23
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.NoLabel23.Appearance = Appearance2
        Me.NoLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel23.Location = New System.Drawing.Point(4, 433)
        Me.NoLabel23.Name = "lblNo23"
        Me.NoLabel23.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel23.TabIndex = 1633
        Me.NoLabel23.Text = "17"
        '
        'lblKomokuName22
        '
        Me.lblKomokuName22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName22.JustifyFull = True
        Me.lblKomokuName22.Location = New System.Drawing.Point(35, 411)
        Me.lblKomokuName22.Name = "lblKomokuName22"
        Me.lblKomokuName22.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName22.TabIndex = 1632
        Me.lblKomokuName22.Text = "災害損失特別勘定取崩不足額"
        '
        'NoLabel22
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.NoLabel22.Appearance = Appearance3
        Me.NoLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel22.Location = New System.Drawing.Point(4, 406)
        Me.NoLabel22.Name = "lblNo22"
        Me.NoLabel22.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel22.TabIndex = 1631
        Me.NoLabel22.Text = "16"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine25.Location = New System.Drawing.Point(1, 513)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine25.TabIndex = 1630
        Me.JalnorexLine25.TabStop = False
        '
        'txtShotokuCalcName23
        '
        Me.txtShotokuCalcName23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName23.HighlightText = True
        Me.txtShotokuCalcName23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName23.Location = New System.Drawing.Point(282, 435)
        Me.txtShotokuCalcName23.MaxLength = 24
        Me.txtShotokuCalcName23.Name = "txtShotokuCalcName23"
        Me.txtShotokuCalcName23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName23.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName23.TabIndex = 55
        Me.txtShotokuCalcName23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName22
        '
        Me.txtShotokuCalcName22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName22.HighlightText = True
        Me.txtShotokuCalcName22.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName22.Location = New System.Drawing.Point(282, 408)
        Me.txtShotokuCalcName22.MaxLength = 24
        Me.txtShotokuCalcName22.Name = "txtShotokuCalcName22"
        Me.txtShotokuCalcName22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName22.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName22.TabIndex = 52
        Me.txtShotokuCalcName22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName23
        '
        Me.txtRiekiTsumitateName23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName23.HighlightText = True
        Me.txtRiekiTsumitateName23.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName23.Location = New System.Drawing.Point(487, 435)
        Me.txtRiekiTsumitateName23.MaxLength = 40
        Me.txtRiekiTsumitateName23.Name = "txtRiekiTsumitateName23"
        Me.txtRiekiTsumitateName23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName23.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName23.TabIndex = 56
        Me.txtRiekiTsumitateName23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName22
        '
        Me.txtRiekiTsumitateName22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName22.HighlightText = True
        Me.txtRiekiTsumitateName22.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName22.Location = New System.Drawing.Point(487, 408)
        Me.txtRiekiTsumitateName22.MaxLength = 40
        Me.txtRiekiTsumitateName22.Name = "txtRiekiTsumitateName22"
        Me.txtRiekiTsumitateName22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName22.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName22.TabIndex = 53
        Me.txtRiekiTsumitateName22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName21
        '
        Me.txtRiekiTsumitateName21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName21.HighlightText = True
        Me.txtRiekiTsumitateName21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName21.Location = New System.Drawing.Point(487, 381)
        Me.txtRiekiTsumitateName21.MaxLength = 40
        Me.txtRiekiTsumitateName21.Name = "txtRiekiTsumitateName21"
        Me.txtRiekiTsumitateName21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName21.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName21.TabIndex = 50
        Me.txtRiekiTsumitateName21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName21
        '
        Me.txtShotokuCalcName21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName21.HighlightText = True
        Me.txtShotokuCalcName21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName21.Location = New System.Drawing.Point(282, 381)
        Me.txtShotokuCalcName21.MaxLength = 24
        Me.txtShotokuCalcName21.Name = "txtShotokuCalcName21"
        Me.txtShotokuCalcName21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName21.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName21.TabIndex = 49
        Me.txtShotokuCalcName21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'chkTenkiKbn21
        '
        Me.chkTenkiKbn21.Location = New System.Drawing.Point(253, 384)
        Me.chkTenkiKbn21.Name = "chkTenkiKbn21"
        Me.chkTenkiKbn21.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn21.TabIndex = 48
        '
        'lblKomokuName21
        '
        Me.lblKomokuName21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName21.JustifyFull = True
        Me.lblKomokuName21.Location = New System.Drawing.Point(35, 384)
        Me.lblKomokuName21.Name = "lblKomokuName21"
        Me.lblKomokuName21.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName21.TabIndex = 1624
        Me.lblKomokuName21.Text = "控除対象外消費税損金認容"
        '
        'NoLabel21
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.NoLabel21.Appearance = Appearance4
        Me.NoLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel21.Location = New System.Drawing.Point(4, 379)
        Me.NoLabel21.Name = "lblNo21"
        Me.NoLabel21.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel21.TabIndex = 1623
        Me.NoLabel21.Text = "15"
        '
        'txtRiekiTsumitateName20
        '
        Me.txtRiekiTsumitateName20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName20.HighlightText = True
        Me.txtRiekiTsumitateName20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName20.Location = New System.Drawing.Point(487, 354)
        Me.txtRiekiTsumitateName20.MaxLength = 40
        Me.txtRiekiTsumitateName20.Name = "txtRiekiTsumitateName20"
        Me.txtRiekiTsumitateName20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName20.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName20.TabIndex = 47
        Me.txtRiekiTsumitateName20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName20
        '
        Me.txtShotokuCalcName20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName20.HighlightText = True
        Me.txtShotokuCalcName20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName20.Location = New System.Drawing.Point(282, 354)
        Me.txtShotokuCalcName20.MaxLength = 24
        Me.txtShotokuCalcName20.Name = "txtShotokuCalcName20"
        Me.txtShotokuCalcName20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName20.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName20.TabIndex = 46
        Me.txtShotokuCalcName20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'chkTenkiKbn20
        '
        Me.chkTenkiKbn20.Location = New System.Drawing.Point(253, 357)
        Me.chkTenkiKbn20.Name = "chkTenkiKbn20"
        Me.chkTenkiKbn20.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn20.TabIndex = 45
        '
        'lblKomokuName20
        '
        Me.lblKomokuName20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName20.JustifyFull = True
        Me.lblKomokuName20.Location = New System.Drawing.Point(35, 357)
        Me.lblKomokuName20.Name = "lblKomokuName20"
        Me.lblKomokuName20.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName20.TabIndex = 1619
        Me.lblKomokuName20.Text = "控除対象外消費税損金超過"
        '
        'NoLabel20
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.NoLabel20.Appearance = Appearance5
        Me.NoLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel20.Location = New System.Drawing.Point(4, 352)
        Me.NoLabel20.Name = "lblNo20"
        Me.NoLabel20.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel20.TabIndex = 1618
        Me.NoLabel20.Text = "14"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, 513)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine1.TabIndex = 1613
        Me.JalnorexLine1.TabStop = False
        '
        'txtRiekiTsumitateName19
        '
        Me.txtRiekiTsumitateName19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName19.HighlightText = True
        Me.txtRiekiTsumitateName19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName19.Location = New System.Drawing.Point(487, 327)
        Me.txtRiekiTsumitateName19.MaxLength = 40
        Me.txtRiekiTsumitateName19.Name = "txtRiekiTsumitateName19"
        Me.txtRiekiTsumitateName19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName19.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName19.TabIndex = 44
        Me.txtRiekiTsumitateName19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName19
        '
        Me.txtShotokuCalcName19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName19.HighlightText = True
        Me.txtShotokuCalcName19.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName19.Location = New System.Drawing.Point(282, 327)
        Me.txtShotokuCalcName19.MaxLength = 24
        Me.txtShotokuCalcName19.Name = "txtShotokuCalcName19"
        Me.txtShotokuCalcName19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName19.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName19.TabIndex = 43
        Me.txtShotokuCalcName19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'chkTenkiKbn19
        '
        Me.chkTenkiKbn19.Location = New System.Drawing.Point(253, 330)
        Me.chkTenkiKbn19.Name = "chkTenkiKbn19"
        Me.chkTenkiKbn19.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn19.TabIndex = 42
        '
        'lblKomokuName19
        '
        Me.lblKomokuName19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName19.JustifyFull = True
        Me.lblKomokuName19.Location = New System.Drawing.Point(35, 330)
        Me.lblKomokuName19.Name = "lblKomokuName19"
        Me.lblKomokuName19.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName19.TabIndex = 1612
        Me.lblKomokuName19.Text = "肉用牛売却所得特別控除額"
        '
        'lblNo19
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNo19.Appearance = Appearance6
        Me.lblNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo19.Location = New System.Drawing.Point(4, 325)
        Me.lblNo19.Name = "lblNo19"
        Me.lblNo19.Size = New System.Drawing.Size(21, 26)
        Me.lblNo19.TabIndex = 1611
        Me.lblNo19.Text = "13"
        '
        'txtRiekiTsumitateName18
        '
        Me.txtRiekiTsumitateName18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName18.HighlightText = True
        Me.txtRiekiTsumitateName18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName18.Location = New System.Drawing.Point(487, 300)
        Me.txtRiekiTsumitateName18.MaxLength = 40
        Me.txtRiekiTsumitateName18.Name = "txtRiekiTsumitateName18"
        Me.txtRiekiTsumitateName18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName18.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName18.TabIndex = 41
        Me.txtRiekiTsumitateName18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName18
        '
        Me.txtShotokuCalcName18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName18.HighlightText = True
        Me.txtShotokuCalcName18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName18.Location = New System.Drawing.Point(282, 300)
        Me.txtShotokuCalcName18.MaxLength = 24
        Me.txtShotokuCalcName18.Name = "txtShotokuCalcName18"
        Me.txtShotokuCalcName18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName18.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName18.TabIndex = 40
        Me.txtShotokuCalcName18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'chkTenkiKbn18
        '
        Me.chkTenkiKbn18.Location = New System.Drawing.Point(253, 303)
        Me.chkTenkiKbn18.Name = "chkTenkiKbn18"
        Me.chkTenkiKbn18.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn18.TabIndex = 39
        '
        'lblKomokuName18
        '
        Me.lblKomokuName18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName18.JustifyFull = True
        Me.lblKomokuName18.Location = New System.Drawing.Point(35, 303)
        Me.lblKomokuName18.Name = "lblKomokuName18"
        Me.lblKomokuName18.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName18.TabIndex = 1607
        Me.lblKomokuName18.Text = "社会保険診療報酬損金算入額"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 459)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine27.TabIndex = 1605
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 432)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine26.TabIndex = 1604
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine24.LineWidth = 2
        Me.JalnorexLine24.Location = New System.Drawing.Point(824, 1)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(2, 458)
        Me.JalnorexLine24.TabIndex = 1602
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine23.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine23.TabIndex = 1601
        Me.JalnorexLine23.TabStop = False
        '
        'linSide
        '
        Me.linSide.Dock = System.Windows.Forms.DockStyle.Left
        Me.linSide.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.linSide.LineWidth = 2
        Me.linSide.Location = New System.Drawing.Point(0, 0)
        Me.linSide.Name = "linSide"
        Me.linSide.Size = New System.Drawing.Size(2, 459)
        Me.linSide.TabIndex = 1600
        Me.linSide.TabStop = False
        '
        'NumberLabel18
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.NumberLabel18.Appearance = Appearance7
        Me.NumberLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel18.Location = New System.Drawing.Point(4, 298)
        Me.NumberLabel18.Name = "lblNo18"
        Me.NumberLabel18.Size = New System.Drawing.Size(21, 26)
        Me.NumberLabel18.TabIndex = 1599
        Me.NumberLabel18.Text = "12"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 405)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine21.TabIndex = 1598
        Me.JalnorexLine21.TabStop = False
        '
        'txtRiekiTsumitateName17
        '
        Me.txtRiekiTsumitateName17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName17.HighlightText = True
        Me.txtRiekiTsumitateName17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName17.Location = New System.Drawing.Point(487, 273)
        Me.txtRiekiTsumitateName17.MaxLength = 40
        Me.txtRiekiTsumitateName17.Name = "txtRiekiTsumitateName17"
        Me.txtRiekiTsumitateName17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName17.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName17.TabIndex = 38
        Me.txtRiekiTsumitateName17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName17
        '
        Me.txtShotokuCalcName17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName17.HighlightText = True
        Me.txtShotokuCalcName17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName17.Location = New System.Drawing.Point(282, 273)
        Me.txtShotokuCalcName17.MaxLength = 24
        Me.txtShotokuCalcName17.Name = "txtShotokuCalcName17"
        Me.txtShotokuCalcName17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName17.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName17.TabIndex = 37
        Me.txtShotokuCalcName17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName16
        '
        Me.txtRiekiTsumitateName16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName16.HighlightText = True
        Me.txtRiekiTsumitateName16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName16.Location = New System.Drawing.Point(487, 246)
        Me.txtRiekiTsumitateName16.MaxLength = 40
        Me.txtRiekiTsumitateName16.Name = "txtRiekiTsumitateName16"
        Me.txtRiekiTsumitateName16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName16.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName16.TabIndex = 35
        Me.txtRiekiTsumitateName16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName16
        '
        Me.txtShotokuCalcName16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName16.HighlightText = True
        Me.txtShotokuCalcName16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName16.Location = New System.Drawing.Point(282, 246)
        Me.txtShotokuCalcName16.MaxLength = 24
        Me.txtShotokuCalcName16.Name = "txtShotokuCalcName16"
        Me.txtShotokuCalcName16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName16.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName16.TabIndex = 34
        Me.txtShotokuCalcName16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName15
        '
        Me.txtRiekiTsumitateName15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName15.HighlightText = True
        Me.txtRiekiTsumitateName15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName15.Location = New System.Drawing.Point(487, 219)
        Me.txtRiekiTsumitateName15.MaxLength = 40
        Me.txtRiekiTsumitateName15.Name = "txtRiekiTsumitateName15"
        Me.txtRiekiTsumitateName15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName15.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName15.TabIndex = 32
        Me.txtRiekiTsumitateName15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName15
        '
        Me.txtShotokuCalcName15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName15.HighlightText = True
        Me.txtShotokuCalcName15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName15.Location = New System.Drawing.Point(282, 219)
        Me.txtShotokuCalcName15.MaxLength = 24
        Me.txtShotokuCalcName15.Name = "txtShotokuCalcName15"
        Me.txtShotokuCalcName15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName15.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName15.TabIndex = 31
        Me.txtShotokuCalcName15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName14
        '
        Me.txtRiekiTsumitateName14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName14.HighlightText = True
        Me.txtRiekiTsumitateName14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName14.Location = New System.Drawing.Point(487, 192)
        Me.txtRiekiTsumitateName14.MaxLength = 40
        Me.txtRiekiTsumitateName14.Name = "txtRiekiTsumitateName14"
        Me.txtRiekiTsumitateName14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName14.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName14.TabIndex = 29
        Me.txtRiekiTsumitateName14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName14
        '
        Me.txtShotokuCalcName14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName14.HighlightText = True
        Me.txtShotokuCalcName14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName14.Location = New System.Drawing.Point(282, 192)
        Me.txtShotokuCalcName14.MaxLength = 24
        Me.txtShotokuCalcName14.Name = "txtShotokuCalcName14"
        Me.txtShotokuCalcName14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName14.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName14.TabIndex = 28
        Me.txtShotokuCalcName14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKomokuName17
        '
        Me.lblKomokuName17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName17.JustifyFull = True
        Me.lblKomokuName17.Location = New System.Drawing.Point(35, 276)
        Me.lblKomokuName17.Name = "lblKomokuName17"
        Me.lblKomokuName17.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName17.TabIndex = 1597
        Me.lblKomokuName17.Text = "譲渡損益調整資産否認額"
        '
        'NumberLabel17
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.NumberLabel17.Appearance = Appearance8
        Me.NumberLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel17.Location = New System.Drawing.Point(4, 271)
        Me.NumberLabel17.Name = "lblNo17"
        Me.NumberLabel17.Size = New System.Drawing.Size(21, 26)
        Me.NumberLabel17.TabIndex = 1596
        Me.NumberLabel17.Text = "11"
        '
        'lblKomokuName16
        '
        Me.lblKomokuName16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName16.JustifyFull = True
        Me.lblKomokuName16.Location = New System.Drawing.Point(35, 249)
        Me.lblKomokuName16.Name = "lblKomokuName16"
        Me.lblKomokuName16.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName16.TabIndex = 1595
        Me.lblKomokuName16.Text = "譲渡損益調整資産認容額"
        '
        'NumberLabel16
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.NumberLabel16.Appearance = Appearance9
        Me.NumberLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel16.Location = New System.Drawing.Point(4, 244)
        Me.NumberLabel16.Name = "lblNo16"
        Me.NumberLabel16.Size = New System.Drawing.Size(21, 26)
        Me.NumberLabel16.TabIndex = 1594
        Me.NumberLabel16.Text = "10"
        '
        'lblKomokuName15
        '
        Me.lblKomokuName15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName15.JustifyFull = True
        Me.lblKomokuName15.Location = New System.Drawing.Point(35, 222)
        Me.lblKomokuName15.Name = "lblKomokuName15"
        Me.lblKomokuName15.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName15.TabIndex = 1593
        Me.lblKomokuName15.Text = "譲渡損益調整資産の益金算入額"
        '
        'NumberLabel15
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.NumberLabel15.Appearance = Appearance10
        Me.NumberLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel15.Location = New System.Drawing.Point(4, 217)
        Me.NumberLabel15.Name = "lblNo15"
        Me.NumberLabel15.Size = New System.Drawing.Size(21, 26)
        Me.NumberLabel15.TabIndex = 1592
        Me.NumberLabel15.Text = "9"
        '
        'lblKomokuName14
        '
        Me.lblKomokuName14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName14.JustifyFull = True
        Me.lblKomokuName14.Location = New System.Drawing.Point(35, 195)
        Me.lblKomokuName14.Name = "lblKomokuName14"
        Me.lblKomokuName14.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName14.TabIndex = 1591
        Me.lblKomokuName14.Text = "譲渡損益調整資産の損金算入額"
        '
        'NumberLabel14
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.NumberLabel14.Appearance = Appearance11
        Me.NumberLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel14.Location = New System.Drawing.Point(4, 190)
        Me.NumberLabel14.Name = "lblNo14"
        Me.NumberLabel14.Size = New System.Drawing.Size(21, 26)
        Me.NumberLabel14.TabIndex = 1590
        Me.NumberLabel14.Text = "8"
        '
        'chkTenkiKbn17
        '
        Me.chkTenkiKbn17.Location = New System.Drawing.Point(253, 276)
        Me.chkTenkiKbn17.Name = "chkTenkiKbn17"
        Me.chkTenkiKbn17.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn17.TabIndex = 36
        '
        'chkTenkiKbn16
        '
        Me.chkTenkiKbn16.Location = New System.Drawing.Point(253, 249)
        Me.chkTenkiKbn16.Name = "chkTenkiKbn16"
        Me.chkTenkiKbn16.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn16.TabIndex = 33
        '
        'chkTenkiKbn15
        '
        Me.chkTenkiKbn15.Location = New System.Drawing.Point(253, 222)
        Me.chkTenkiKbn15.Name = "chkTenkiKbn15"
        Me.chkTenkiKbn15.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn15.TabIndex = 30
        '
        'chkTenkiKbn14
        '
        Me.chkTenkiKbn14.Location = New System.Drawing.Point(253, 195)
        Me.chkTenkiKbn14.Name = "chkTenkiKbn14"
        Me.chkTenkiKbn14.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn14.TabIndex = 27
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 378)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine16.TabIndex = 1584
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 351)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine10.TabIndex = 1583
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine6.Location = New System.Drawing.Point(0, 324)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine6.TabIndex = 1582
        Me.JalnorexLine6.TabStop = False
        '
        'chkTenkiKbn13
        '
        Me.chkTenkiKbn13.Location = New System.Drawing.Point(253, 168)
        Me.chkTenkiKbn13.Name = "chkTenkiKbn13"
        Me.chkTenkiKbn13.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn13.TabIndex = 24
        '
        'chkTenkiKbn12
        '
        Me.chkTenkiKbn12.Location = New System.Drawing.Point(253, 141)
        Me.chkTenkiKbn12.Name = "chkTenkiKbn12"
        Me.chkTenkiKbn12.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn12.TabIndex = 21
        '
        'chkTenkiKbn7
        '
        Me.chkTenkiKbn7.Location = New System.Drawing.Point(253, 114)
        Me.chkTenkiKbn7.Name = "chkTenkiKbn7"
        Me.chkTenkiKbn7.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn7.TabIndex = 18
        '
        'chkTenkiKbn6
        '
        Me.chkTenkiKbn6.Location = New System.Drawing.Point(253, 87)
        Me.chkTenkiKbn6.Name = "chkTenkiKbn6"
        Me.chkTenkiKbn6.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn6.TabIndex = 15
        '
        'chkTenkiKbn3
        '
        Me.chkTenkiKbn3.Location = New System.Drawing.Point(253, 60)
        Me.chkTenkiKbn3.Name = "chkTenkiKbn3"
        Me.chkTenkiKbn3.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn3.TabIndex = 6
        '
        'chkTenkiKbn2
        '
        Me.chkTenkiKbn2.Location = New System.Drawing.Point(253, 33)
        Me.chkTenkiKbn2.Name = "chkTenkiKbn2"
        Me.chkTenkiKbn2.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn2.TabIndex = 3
        '
        'chkTenkiKbn1
        '
        Me.chkTenkiKbn1.Location = New System.Drawing.Point(253, 6)
        Me.chkTenkiKbn1.Name = "chkTenkiKbn1"
        Me.chkTenkiKbn1.Size = New System.Drawing.Size(15, 16)
        Me.chkTenkiKbn1.TabIndex = 0
        '
        'txtRiekiTsumitateName13
        '
        Me.txtRiekiTsumitateName13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName13.HighlightText = True
        Me.txtRiekiTsumitateName13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName13.Location = New System.Drawing.Point(487, 165)
        Me.txtRiekiTsumitateName13.MaxLength = 40
        Me.txtRiekiTsumitateName13.Name = "txtRiekiTsumitateName13"
        Me.txtRiekiTsumitateName13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName13.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName13.TabIndex = 26
        Me.txtRiekiTsumitateName13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName12
        '
        Me.txtRiekiTsumitateName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName12.HighlightText = True
        Me.txtRiekiTsumitateName12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName12.Location = New System.Drawing.Point(487, 138)
        Me.txtRiekiTsumitateName12.MaxLength = 40
        Me.txtRiekiTsumitateName12.Name = "txtRiekiTsumitateName12"
        Me.txtRiekiTsumitateName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName12.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName12.TabIndex = 23
        Me.txtRiekiTsumitateName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName7
        '
        Me.txtRiekiTsumitateName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName7.HighlightText = True
        Me.txtRiekiTsumitateName7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName7.Location = New System.Drawing.Point(487, 111)
        Me.txtRiekiTsumitateName7.MaxLength = 40
        Me.txtRiekiTsumitateName7.Name = "txtRiekiTsumitateName7"
        Me.txtRiekiTsumitateName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName7.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName7.TabIndex = 20
        Me.txtRiekiTsumitateName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName6
        '
        Me.txtRiekiTsumitateName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName6.HighlightText = True
        Me.txtRiekiTsumitateName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName6.Location = New System.Drawing.Point(487, 84)
        Me.txtRiekiTsumitateName6.MaxLength = 40
        Me.txtRiekiTsumitateName6.Name = "txtRiekiTsumitateName6"
        Me.txtRiekiTsumitateName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName6.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName6.TabIndex = 17
        Me.txtRiekiTsumitateName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName3
        '
        Me.txtRiekiTsumitateName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName3.HighlightText = True
        Me.txtRiekiTsumitateName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName3.Location = New System.Drawing.Point(487, 57)
        Me.txtRiekiTsumitateName3.MaxLength = 40
        Me.txtRiekiTsumitateName3.Name = "txtRiekiTsumitateName3"
        Me.txtRiekiTsumitateName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName3.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName3.TabIndex = 8
        Me.txtRiekiTsumitateName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName2
        '
        Me.txtRiekiTsumitateName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName2.HighlightText = True
        Me.txtRiekiTsumitateName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName2.Location = New System.Drawing.Point(487, 30)
        Me.txtRiekiTsumitateName2.MaxLength = 40
        Me.txtRiekiTsumitateName2.Name = "txtRiekiTsumitateName2"
        Me.txtRiekiTsumitateName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName2.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName2.TabIndex = 5
        Me.txtRiekiTsumitateName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtRiekiTsumitateName1
        '
        Me.txtRiekiTsumitateName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRiekiTsumitateName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRiekiTsumitateName1.HighlightText = True
        Me.txtRiekiTsumitateName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtRiekiTsumitateName1.Location = New System.Drawing.Point(487, 3)
        Me.txtRiekiTsumitateName1.MaxLength = 40
        Me.txtRiekiTsumitateName1.Name = "txtRiekiTsumitateName1"
        Me.txtRiekiTsumitateName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRiekiTsumitateName1.Size = New System.Drawing.Size(335, 22)
        Me.txtRiekiTsumitateName1.TabIndex = 2
        Me.txtRiekiTsumitateName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName13
        '
        Me.txtShotokuCalcName13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName13.HighlightText = True
        Me.txtShotokuCalcName13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName13.Location = New System.Drawing.Point(282, 165)
        Me.txtShotokuCalcName13.MaxLength = 24
        Me.txtShotokuCalcName13.Name = "txtShotokuCalcName13"
        Me.txtShotokuCalcName13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName13.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName13.TabIndex = 25
        Me.txtShotokuCalcName13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName12
        '
        Me.txtShotokuCalcName12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName12.HighlightText = True
        Me.txtShotokuCalcName12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName12.Location = New System.Drawing.Point(282, 138)
        Me.txtShotokuCalcName12.MaxLength = 24
        Me.txtShotokuCalcName12.Name = "txtShotokuCalcName12"
        Me.txtShotokuCalcName12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName12.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName12.TabIndex = 22
        Me.txtShotokuCalcName12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName7
        '
        Me.txtShotokuCalcName7.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName7.HighlightText = True
        Me.txtShotokuCalcName7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName7.Location = New System.Drawing.Point(282, 111)
        Me.txtShotokuCalcName7.MaxLength = 24
        Me.txtShotokuCalcName7.Name = "txtShotokuCalcName7"
        Me.txtShotokuCalcName7.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName7.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName7.TabIndex = 19
        Me.txtShotokuCalcName7.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName6
        '
        Me.txtShotokuCalcName6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName6.HighlightText = True
        Me.txtShotokuCalcName6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName6.Location = New System.Drawing.Point(282, 84)
        Me.txtShotokuCalcName6.MaxLength = 24
        Me.txtShotokuCalcName6.Name = "txtShotokuCalcName6"
        Me.txtShotokuCalcName6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName6.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName6.TabIndex = 16
        Me.txtShotokuCalcName6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName3
        '
        Me.txtShotokuCalcName3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName3.HighlightText = True
        Me.txtShotokuCalcName3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName3.Location = New System.Drawing.Point(282, 57)
        Me.txtShotokuCalcName3.MaxLength = 24
        Me.txtShotokuCalcName3.Name = "txtShotokuCalcName3"
        Me.txtShotokuCalcName3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName3.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName3.TabIndex = 7
        Me.txtShotokuCalcName3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName2
        '
        Me.txtShotokuCalcName2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName2.HighlightText = True
        Me.txtShotokuCalcName2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName2.Location = New System.Drawing.Point(282, 30)
        Me.txtShotokuCalcName2.MaxLength = 24
        Me.txtShotokuCalcName2.Name = "txtShotokuCalcName2"
        Me.txtShotokuCalcName2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName2.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName2.TabIndex = 4
        Me.txtShotokuCalcName2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'txtShotokuCalcName1
        '
        Me.txtShotokuCalcName1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuCalcName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuCalcName1.HighlightText = True
        Me.txtShotokuCalcName1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShotokuCalcName1.Location = New System.Drawing.Point(282, 3)
        Me.txtShotokuCalcName1.MaxLength = 24
        Me.txtShotokuCalcName1.Name = "txtShotokuCalcName1"
        Me.txtShotokuCalcName1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuCalcName1.Size = New System.Drawing.Size(200, 22)
        Me.txtShotokuCalcName1.TabIndex = 1
        Me.txtShotokuCalcName1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        '
        'lblKomokuName13
        '
        Me.lblKomokuName13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName13.JustifyFull = True
        Me.lblKomokuName13.Location = New System.Drawing.Point(35, 168)
        Me.lblKomokuName13.Name = "lblKomokuName13"
        Me.lblKomokuName13.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName13.TabIndex = 1581
        Me.lblKomokuName13.Text = "一括償却資産償却超過額認容額"
        '
        'lblKomokuName12
        '
        Me.lblKomokuName12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName12.JustifyFull = True
        Me.lblKomokuName12.Location = New System.Drawing.Point(35, 141)
        Me.lblKomokuName12.Name = "lblKomokuName12"
        Me.lblKomokuName12.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName12.TabIndex = 1580
        Me.lblKomokuName12.Text = "一括償却資産償却超過額"
        '
        'lblKomokuName7
        '
        Me.lblKomokuName7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName7.JustifyFull = True
        Me.lblKomokuName7.Location = New System.Drawing.Point(35, 114)
        Me.lblKomokuName7.Name = "lblKomokuName7"
        Me.lblKomokuName7.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName7.TabIndex = 1575
        Me.lblKomokuName7.Text = "繰延資産償却超過額認容額"
        '
        'lblKomokuName6
        '
        Me.lblKomokuName6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName6.JustifyFull = True
        Me.lblKomokuName6.Location = New System.Drawing.Point(35, 87)
        Me.lblKomokuName6.Name = "lblKomokuName6"
        Me.lblKomokuName6.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName6.TabIndex = 1574
        Me.lblKomokuName6.Text = "繰延資産償却超過額"
        '
        'lblKomokuName3
        '
        Me.lblKomokuName3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName3.JustifyFull = True
        Me.lblKomokuName3.Location = New System.Drawing.Point(35, 60)
        Me.lblKomokuName3.Name = "lblKomokuName3"
        Me.lblKomokuName3.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName3.TabIndex = 1571
        Me.lblKomokuName3.Text = "返品調整引当金繰入超過額"
        '
        'lblKomokuName2
        '
        Me.lblKomokuName2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName2.JustifyFull = True
        Me.lblKomokuName2.Location = New System.Drawing.Point(35, 33)
        Me.lblKomokuName2.Name = "lblKomokuName2"
        Me.lblKomokuName2.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName2.TabIndex = 1570
        Me.lblKomokuName2.Text = "貸倒引当金繰入超過額"
        '
        'lblKomokuName1
        '
        Me.lblKomokuName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName1.JustifyFull = True
        Me.lblKomokuName1.Location = New System.Drawing.Point(35, 6)
        Me.lblKomokuName1.Name = "lblKomokuName1"
        Me.lblKomokuName1.Size = New System.Drawing.Size(200, 16)
        Me.lblKomokuName1.TabIndex = 1569
        Me.lblKomokuName1.Text = "仮払法人税等認定損"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine3.Location = New System.Drawing.Point(30, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 459)
        Me.JalnorexLine3.TabIndex = 1561
        Me.JalnorexLine3.TabStop = False
        '
        'NoLabel12
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.NoLabel12.Appearance = Appearance12
        Me.NoLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel12.Location = New System.Drawing.Point(4, 136)
        Me.NoLabel12.Name = "lblNo12"
        Me.NoLabel12.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel12.TabIndex = 1559
        Me.NoLabel12.Text = "6"
        '
        'NoLabel13
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.NoLabel13.Appearance = Appearance13
        Me.NoLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel13.Location = New System.Drawing.Point(4, 163)
        Me.NoLabel13.Name = "lblNo13"
        Me.NoLabel13.Size = New System.Drawing.Size(21, 26)
        Me.NoLabel13.TabIndex = 1558
        Me.NoLabel13.Text = "7"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 297)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine18.TabIndex = 1555
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine9.Location = New System.Drawing.Point(0, 270)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine9.TabIndex = 1554
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 243)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine2.TabIndex = 1553
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 162)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine14.TabIndex = 1438
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 216)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine17.TabIndex = 1505
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine5.Location = New System.Drawing.Point(240, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 459)
        Me.JalnorexLine5.TabIndex = 69
        Me.JalnorexLine5.TabStop = False
        '
        'NoLabel7
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.NoLabel7.Appearance = Appearance14
        Me.NoLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel7.Location = New System.Drawing.Point(5, 109)
        Me.NoLabel7.Name = "lblNo7"
        Me.NoLabel7.Size = New System.Drawing.Size(18, 26)
        Me.NoLabel7.TabIndex = 1443
        Me.NoLabel7.Text = "5"
        '
        'NoLabel6
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.NoLabel6.Appearance = Appearance15
        Me.NoLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel6.Location = New System.Drawing.Point(5, 82)
        Me.NoLabel6.Name = "lblNo6"
        Me.NoLabel6.Size = New System.Drawing.Size(18, 26)
        Me.NoLabel6.TabIndex = 1442
        Me.NoLabel6.Text = "4"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 189)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine15.TabIndex = 1439
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 135)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine13.TabIndex = 1437
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 108)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine11.TabIndex = 1436
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine7.Location = New System.Drawing.Point(484, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 459)
        Me.JalnorexLine7.TabIndex = 1434
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 54)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine12.TabIndex = 432
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 81)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine22.TabIndex = 113
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine19.Location = New System.Drawing.Point(280, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 459)
        Me.JalnorexLine19.TabIndex = 110
        Me.JalnorexLine19.TabStop = False
        '
        'NoLabel3
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.NoLabel3.Appearance = Appearance16
        Me.NoLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel3.Location = New System.Drawing.Point(5, 55)
        Me.NoLabel3.Name = "lblNo3"
        Me.NoLabel3.Size = New System.Drawing.Size(18, 26)
        Me.NoLabel3.TabIndex = 109
        Me.NoLabel3.Text = "3"
        '
        'NoLabel2
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.NoLabel2.Appearance = Appearance17
        Me.NoLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel2.Location = New System.Drawing.Point(5, 28)
        Me.NoLabel2.Name = "lblNo2"
        Me.NoLabel2.Size = New System.Drawing.Size(18, 26)
        Me.NoLabel2.TabIndex = 82
        Me.NoLabel2.Text = "2"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine8.Location = New System.Drawing.Point(0, 27)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine8.TabIndex = 80
        Me.JalnorexLine8.TabStop = False
        '
        'NoLabel1
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.NoLabel1.Appearance = Appearance18
        Me.NoLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NoLabel1.Location = New System.Drawing.Point(5, 1)
        Me.NoLabel1.Name = "lblNo1"
        Me.NoLabel1.Size = New System.Drawing.Size(18, 26)
        Me.NoLabel1.TabIndex = 66
        Me.NoLabel1.Text = "1"
        '
        'lblTenkiKbn
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblTenkiKbn.Appearance = Appearance19
        Me.lblTenkiKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenkiKbn.Location = New System.Drawing.Point(241, 2)
        Me.lblTenkiKbn.Name = "lblTenkiKbn"
        Me.lblTenkiKbn.Size = New System.Drawing.Size(39, 38)
        Me.lblTenkiKbn.TabIndex = 1564
        Me.lblTenkiKbn.Text = "転記有無"
        '
        'lblTenkiName
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTenkiName.Appearance = Appearance20
        Me.lblTenkiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenkiName.JustifyFull = True
        Me.lblTenkiName.JustifyPaddingLeft = 170
        Me.lblTenkiName.JustifyPaddingRight = 170
        Me.lblTenkiName.Location = New System.Drawing.Point(281, 2)
        Me.lblTenkiName.Name = "lblTenkiName"
        Me.lblTenkiName.Size = New System.Drawing.Size(543, 19)
        Me.lblTenkiName.TabIndex = 1568
        Me.lblTenkiName.Text = "転記される名称"
        '
        'lblRiekiTsumitateName
        '
        Me.lblRiekiTsumitateName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRiekiTsumitateName.JustifyFull = True
        Me.lblRiekiTsumitateName.JustifyPaddingLeft = 110
        Me.lblRiekiTsumitateName.JustifyPaddingRight = 110
        Me.lblRiekiTsumitateName.Location = New System.Drawing.Point(485, 22)
        Me.lblRiekiTsumitateName.Name = "lblRiekiTsumitateName"
        Me.lblRiekiTsumitateName.Size = New System.Drawing.Size(339, 18)
        Me.lblRiekiTsumitateName.TabIndex = 1567
        Me.lblRiekiTsumitateName.Text = "別表五（一）"
        '
        'lblShotokuCalcName
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShotokuCalcName.Appearance = Appearance21
        Me.lblShotokuCalcName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuCalcName.JustifyFull = True
        Me.lblShotokuCalcName.JustifyPaddingLeft = 65
        Me.lblShotokuCalcName.JustifyPaddingRight = 65
        Me.lblShotokuCalcName.Location = New System.Drawing.Point(281, 22)
        Me.lblShotokuCalcName.Name = "lblShotokuCalcName"
        Me.lblShotokuCalcName.Size = New System.Drawing.Size(203, 18)
        Me.lblShotokuCalcName.TabIndex = 1566
        Me.lblShotokuCalcName.Text = "別表四"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine4.Location = New System.Drawing.Point(280, 21)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(544, 1)
        Me.JalnorexLine4.TabIndex = 1565
        Me.JalnorexLine4.TabStop = False
        '
        'lblKomokuName
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKomokuName.Appearance = Appearance22
        Me.lblKomokuName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomokuName.Location = New System.Drawing.Point(31, 2)
        Me.lblKomokuName.Name = "lblKomokuName"
        Me.lblKomokuName.Size = New System.Drawing.Size(209, 38)
        Me.lblKomokuName.TabIndex = 1563
        Me.lblKomokuName.Text = "転記される項目"
        '
        'lblNoTitle
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblNoTitle.Appearance = Appearance23
        Me.lblNoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNoTitle.Location = New System.Drawing.Point(2, 2)
        Me.lblNoTitle.Name = "lblNoTitle"
        Me.lblNoTitle.Size = New System.Drawing.Size(28, 38)
        Me.lblNoTitle.TabIndex = 1562
        Me.lblNoTitle.Text = "No."
        '
        'pnlHeader
        '
        Me.pnlHeader.Controls.Add(Me.lblRiekiTsumitateName)
        Me.pnlHeader.Controls.Add(Me.lblShotokuCalcName)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine36)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine4)
        Me.pnlHeader.Controls.Add(Me.lblTenkiName)
        Me.pnlHeader.Controls.Add(Me.lblTenkiKbn)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine35)
        Me.pnlHeader.Controls.Add(Me.lblKomokuName)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine34)
        Me.pnlHeader.Controls.Add(Me.lblNoTitle)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine33)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine32)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine31)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine30)
        Me.pnlHeader.Controls.Add(Me.JalnorexLine29)
        Me.pnlHeader.Location = New System.Drawing.Point(4, 40)
        Me.pnlHeader.Name = "pnlHeader"
        Me.pnlHeader.Size = New System.Drawing.Size(826, 41)
        Me.pnlHeader.TabIndex = 1569
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine36.Location = New System.Drawing.Point(484, 22)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(1, 18)
        Me.JalnorexLine36.TabIndex = 1609
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine35.Location = New System.Drawing.Point(280, 0)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine35.TabIndex = 1608
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine34.Location = New System.Drawing.Point(240, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine34.TabIndex = 1607
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine33.Location = New System.Drawing.Point(30, 0)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(1, 40)
        Me.JalnorexLine33.TabIndex = 1606
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine32.Location = New System.Drawing.Point(2, 40)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine32.TabIndex = 1605
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine31.LineWidth = 2
        Me.JalnorexLine31.Location = New System.Drawing.Point(824, 2)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(2, 39)
        Me.JalnorexLine31.TabIndex = 1604
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Single
        Me.JalnorexLine30.LineWidth = 2
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(2, 39)
        Me.JalnorexLine30.TabIndex = 1603
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine29.LineWidth = 2
        Me.JalnorexLine29.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine29.TabIndex = 1602
        Me.JalnorexLine29.TabStop = False
        '
        'linBottom
        '
        Me.linBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.linBottom.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.linBottom.LineWidth = 2
        Me.linBottom.Location = New System.Drawing.Point(4, 483)
        Me.linBottom.Name = "linBottom"
        Me.linBottom.Size = New System.Drawing.Size(826, 2)
        Me.linBottom.TabIndex = 1604
        Me.linBottom.TabStop = False
        '
        'frmHtsBeppyoRelationTenki
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Controls.Add(Me.linBottom)
        Me.Controls.Add(Me.pnlHeader)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.UclHtsHeader2)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblMainTitle)
        Me.Name = "frmHtsBeppyoRelationTenki"
        Me.Controls.SetChildIndex(Me.lblMainTitle, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.UclHtsHeader2, 0)
        Me.Controls.SetChildIndex(Me.pnlScroll, 0)
        Me.Controls.SetChildIndex(Me.pnlHeader, 0)
        Me.Controls.SetChildIndex(Me.linBottom, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlScroll.ResumeLayout(False)
        Me.pnlHtsHojinDozokuRyuho.ResumeLayout(False)
        CType(Me.chkTenkiKbn23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkTenkiKbn1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRiekiTsumitateName1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuCalcName1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHeader.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
