Partial Public Class frmHtsSaigaiSonkin
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsSaigaiSonkin))
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblSaigaiDateNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaigaiDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblgroup1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMitsumoriTotal_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnl2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtMitsumoriTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtTokiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.lblTokiSonkinMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtKimatsuSaigaiSonshitsuZandaka = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtNounyuLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKuriireLimitGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtKuriireLimitOverGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtHokenKinTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtSaigaiDate = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor3
        Me.lblKuriireLimitOverGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuSaigaiSonshitsuZandaka_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNounyuLimitGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuSaigaiSonshitsuZandaka_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNounyuLimitGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHokenKinTotal_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHokenKinTotal_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitOverGaku_3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitOverGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMitsumoriTotal_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblTokiKuriireGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKimatsuSaigaiSonshitsuZandakaNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitOverGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNounyuLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKuriireLimitGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHokenKinTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiKuriireGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMitsumoriTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnl3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.dgdSaigaiSonkinMeisai = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtSaigaiSonkinMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.JalnorexLine34 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblYokuHokenKinNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHiyouMitsumoriGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiMitsumoriGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMiShokyakuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaiShutokuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHiyouMitsumoriGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokuShuzenHiyouMitsumoriGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanSaimoku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiMitsumoriGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHiyouMitsumoriGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoGaku_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokuShuzenHiyouMitsumoriGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanName_2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanSaimoku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokuHokenKin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMiShokyakuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSaiShutokuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoShisan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoChobo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanJigyoDate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblSashihikiMitsumoriGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoGaku_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanAddress = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblHisaiShisanName_1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYokuShuzenHiyouMitsumoriGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoShisanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKachiGenshoChoboNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblgroup4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblgroup3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblgroup2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnl1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.guiShurui = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnl2.SuspendLayout()
        CType(Me.txtMitsumoriTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiKuriireGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuSaigaiSonshitsuZandaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNounyuLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKuriireLimitOverGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHokenKinTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl3.SuspendLayout()
        Me.dgdSaigaiSonkinMeisai.SuspendLayout()
        CType(Me.shtSaigaiSonkinMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(318, 16)
        Me.lblTitle.TabIndex = 0
        Me.lblTitle.Text = "災害損失特別勘定の損金算入に関する明細書"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance4
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 521)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 0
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(815, 2)
        Me.JalnorexLine1.TabIndex = 0
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(815, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 247)
        Me.JalnorexLine3.TabIndex = 0
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(2, 247)
        Me.JalnorexLine2.TabIndex = 0
        Me.JalnorexLine2.TabStop = False
        '
        'lblSaigaiDateNo
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSaigaiDateNo.Appearance = Appearance7
        Me.lblSaigaiDateNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiDateNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiDateNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSaigaiDateNo.JustifyFull = True
        Me.lblSaigaiDateNo.Location = New System.Drawing.Point(258, 11)
        Me.lblSaigaiDateNo.Name = "lblSaigaiDateNo"
        Me.lblSaigaiDateNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSaigaiDateNo.Size = New System.Drawing.Size(16, 33)
        Me.lblSaigaiDateNo.TabIndex = 0
        Me.lblSaigaiDateNo.Text = "1"
        '
        'lblSaigaiDate
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSaigaiDate.Appearance = Appearance11
        Me.lblSaigaiDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaigaiDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiDate.JustifyFull = True
        Me.lblSaigaiDate.Location = New System.Drawing.Point(16, 11)
        Me.lblSaigaiDate.Name = "lblSaigaiDate"
        Me.lblSaigaiDate.Size = New System.Drawing.Size(220, 33)
        Me.lblSaigaiDate.TabIndex = 0
        Me.lblSaigaiDate.Text = "災害のあった日"
        Me.lblSaigaiDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(252, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine7.TabIndex = 0
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(273, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 54)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(24, 55)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 161)
        Me.JalnorexLine6.TabIndex = 0
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine13.Location = New System.Drawing.Point(25, 108)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine14.Location = New System.Drawing.Point(25, 162)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'lblgroup1
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblgroup1.Appearance = Appearance1
        Me.lblgroup1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblgroup1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblgroup1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblgroup1.Location = New System.Drawing.Point(4, 60)
        Me.lblgroup1.Name = "lblgroup1"
        Me.lblgroup1.Size = New System.Drawing.Size(17, 150)
        Me.lblgroup1.TabIndex = 0
        Me.lblgroup1.Text = "繰入限度額の計算"
        Me.lblgroup1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblMitsumoriTotal_1
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblMitsumoriTotal_1.Appearance = Appearance2
        Me.lblMitsumoriTotal_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMitsumoriTotal_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMitsumoriTotal_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMitsumoriTotal_1.JustifyFull = True
        Me.lblMitsumoriTotal_1.Location = New System.Drawing.Point(29, 64)
        Me.lblMitsumoriTotal_1.Name = "lblMitsumoriTotal_1"
        Me.lblMitsumoriTotal_1.Size = New System.Drawing.Size(217, 19)
        Me.lblMitsumoriTotal_1.TabIndex = 0
        Me.lblMitsumoriTotal_1.Text = "費用の見積額の合計額"
        Me.lblMitsumoriTotal_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 216)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(815, 1)
        Me.JalnorexLine4.TabIndex = 0
        Me.JalnorexLine4.TabStop = False
        '
        'pnl2
        '
        Me.pnl2.AutoScroll = True
        Me.pnl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnl2.Controls.Add(Me.txtMitsumoriTotal)
        Me.pnl2.Controls.Add(Me.txtTokiKuriireGaku)
        Me.pnl2.Controls.Add(Me.lblTokiSonkinMeisai)
        Me.pnl2.Controls.Add(Me.lblEn2)
        Me.pnl2.Controls.Add(Me.lblEn1)
        Me.pnl2.Controls.Add(Me.txtKimatsuSaigaiSonshitsuZandaka)
        Me.pnl2.Controls.Add(Me.txtNounyuLimitGaku)
        Me.pnl2.Controls.Add(Me.txtKuriireLimitGaku)
        Me.pnl2.Controls.Add(Me.txtKuriireLimitOverGaku)
        Me.pnl2.Controls.Add(Me.txtHokenKinTotal)
        Me.pnl2.Controls.Add(Me.txtSaigaiDate)
        Me.pnl2.Controls.Add(Me.JalnorexLine4)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitOverGaku_2)
        Me.pnl2.Controls.Add(Me.lblKimatsuSaigaiSonshitsuZandaka_2)
        Me.pnl2.Controls.Add(Me.lblNounyuLimitGaku_2)
        Me.pnl2.Controls.Add(Me.lblKimatsuSaigaiSonshitsuZandaka_1)
        Me.pnl2.Controls.Add(Me.lblNounyuLimitGaku_1)
        Me.pnl2.Controls.Add(Me.lblHokenKinTotal_2)
        Me.pnl2.Controls.Add(Me.lblHokenKinTotal_1)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitOverGaku_3)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitOverGaku_1)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitGaku_2)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitGaku_1)
        Me.pnl2.Controls.Add(Me.lblMitsumoriTotal_2)
        Me.pnl2.Controls.Add(Me.lblMitsumoriTotal_1)
        Me.pnl2.Controls.Add(Me.lblgroup1)
        Me.pnl2.Controls.Add(Me.JalnorexLine14)
        Me.pnl2.Controls.Add(Me.JalnorexLine13)
        Me.pnl2.Controls.Add(Me.JalnorexLine6)
        Me.pnl2.Controls.Add(Me.JalnorexLine11)
        Me.pnl2.Controls.Add(Me.JalnorexLine12)
        Me.pnl2.Controls.Add(Me.JalnorexLine8)
        Me.pnl2.Controls.Add(Me.JalnorexLine10)
        Me.pnl2.Controls.Add(Me.JalnorexLine9)
        Me.pnl2.Controls.Add(Me.JalnorexLine7)
        Me.pnl2.Controls.Add(Me.lblTokiKuriireGaku)
        Me.pnl2.Controls.Add(Me.lblSaigaiDate)
        Me.pnl2.Controls.Add(Me.lblKimatsuSaigaiSonshitsuZandakaNo)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitOverGakuNo)
        Me.pnl2.Controls.Add(Me.lblNounyuLimitGakuNo)
        Me.pnl2.Controls.Add(Me.lblKuriireLimitGakuNo)
        Me.pnl2.Controls.Add(Me.lblHokenKinTotalNo)
        Me.pnl2.Controls.Add(Me.lblTokiKuriireGakuNo)
        Me.pnl2.Controls.Add(Me.lblMitsumoriTotalNo)
        Me.pnl2.Controls.Add(Me.lblSaigaiDateNo)
        Me.pnl2.Controls.Add(Me.JalnorexLine2)
        Me.pnl2.Controls.Add(Me.JalnorexLine3)
        Me.pnl2.Controls.Add(Me.JalnorexLine1)
        Me.pnl2.Location = New System.Drawing.Point(0, 0)
        Me.pnl2.Name = "pnl2"
        Me.pnl2.Size = New System.Drawing.Size(817, 247)
        Me.pnl2.TabIndex = 0
        '
        'txtMitsumoriTotal
        '
        Me.txtMitsumoriTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtMitsumoriTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMitsumoriTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtMitsumoriTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtMitsumoriTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtMitsumoriTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMitsumoriTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMitsumoriTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtMitsumoriTotal.Location = New System.Drawing.Point(284, 70)
        Me.txtMitsumoriTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMitsumoriTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMitsumoriTotal.Name = "txtMitsumoriTotal"
        Me.txtMitsumoriTotal.ReadOnly = True
        Me.txtMitsumoriTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtMitsumoriTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtMitsumoriTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtMitsumoriTotal.TabIndex = 1
        Me.txtMitsumoriTotal.TabStop = False
        Me.txtMitsumoriTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMitsumoriTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtMitsumoriTotal.Value = Nothing
        '
        'txtTokiKuriireGaku
        '
        Me.txtTokiKuriireGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKuriireGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtTokiKuriireGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKuriireGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKuriireGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiKuriireGaku.Location = New System.Drawing.Point(680, 17)
        Me.txtTokiKuriireGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKuriireGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKuriireGaku.Name = "txtTokiKuriireGaku"
        Me.txtTokiKuriireGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTokiKuriireGaku.Size = New System.Drawing.Size(126, 21)
        Me.txtTokiKuriireGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKuriireGaku.TabIndex = 1
        Me.txtTokiKuriireGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiKuriireGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTokiKuriireGaku.Value = Nothing
        '
        'lblTokiSonkinMeisai
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinMeisai.Appearance = Appearance3
        Me.lblTokiSonkinMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinMeisai.JustifyFull = True
        Me.lblTokiSonkinMeisai.Location = New System.Drawing.Point(156, 221)
        Me.lblTokiSonkinMeisai.Name = "lblTokiSonkinMeisai"
        Me.lblTokiSonkinMeisai.Size = New System.Drawing.Size(503, 24)
        Me.lblTokiSonkinMeisai.TabIndex = 1645
        Me.lblTokiSonkinMeisai.Text = "被災資産の修繕等のために要する費用の見積額の明細"
        '
        'lblEn2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance8
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(795, 3)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(18, 16)
        Me.lblEn2.TabIndex = 1617
        Me.lblEn2.Text = "円"
        '
        'lblEn1
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance12
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(400, 56)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(18, 16)
        Me.lblEn1.TabIndex = 1617
        Me.lblEn1.Text = "円"
        '
        'txtKimatsuSaigaiSonshitsuZandaka
        '
        Me.txtKimatsuSaigaiSonshitsuZandaka.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKimatsuSaigaiSonshitsuZandaka.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuSaigaiSonshitsuZandaka.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKimatsuSaigaiSonshitsuZandaka.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKimatsuSaigaiSonshitsuZandaka.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKimatsuSaigaiSonshitsuZandaka.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuSaigaiSonshitsuZandaka.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuSaigaiSonshitsuZandaka.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKimatsuSaigaiSonshitsuZandaka.Location = New System.Drawing.Point(680, 178)
        Me.txtKimatsuSaigaiSonshitsuZandaka.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuSaigaiSonshitsuZandaka.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuSaigaiSonshitsuZandaka.Name = "txtKimatsuSaigaiSonshitsuZandaka"
        Me.txtKimatsuSaigaiSonshitsuZandaka.ReadOnly = True
        Me.txtKimatsuSaigaiSonshitsuZandaka.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKimatsuSaigaiSonshitsuZandaka.Size = New System.Drawing.Size(126, 21)
        Me.txtKimatsuSaigaiSonshitsuZandaka.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuSaigaiSonshitsuZandaka.TabIndex = 2
        Me.txtKimatsuSaigaiSonshitsuZandaka.TabStop = False
        Me.txtKimatsuSaigaiSonshitsuZandaka.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKimatsuSaigaiSonshitsuZandaka.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKimatsuSaigaiSonshitsuZandaka.Value = Nothing
        '
        'txtNounyuLimitGaku
        '
        Me.txtNounyuLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNounyuLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNounyuLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtNounyuLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNounyuLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNounyuLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNounyuLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNounyuLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtNounyuLimitGaku.Location = New System.Drawing.Point(284, 178)
        Me.txtNounyuLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNounyuLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNounyuLimitGaku.Name = "txtNounyuLimitGaku"
        Me.txtNounyuLimitGaku.ReadOnly = True
        Me.txtNounyuLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNounyuLimitGaku.Size = New System.Drawing.Size(126, 21)
        Me.txtNounyuLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNounyuLimitGaku.TabIndex = 1
        Me.txtNounyuLimitGaku.TabStop = False
        Me.txtNounyuLimitGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNounyuLimitGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtNounyuLimitGaku.Value = Nothing
        '
        'txtKuriireLimitGaku
        '
        Me.txtKuriireLimitGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKuriireLimitGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKuriireLimitGaku.Location = New System.Drawing.Point(680, 70)
        Me.txtKuriireLimitGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitGaku.Name = "txtKuriireLimitGaku"
        Me.txtKuriireLimitGaku.ReadOnly = True
        Me.txtKuriireLimitGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriireLimitGaku.Size = New System.Drawing.Size(126, 21)
        Me.txtKuriireLimitGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitGaku.TabIndex = 2
        Me.txtKuriireLimitGaku.TabStop = False
        Me.txtKuriireLimitGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKuriireLimitGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKuriireLimitGaku.Value = Nothing
        '
        'txtKuriireLimitOverGaku
        '
        Me.txtKuriireLimitOverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKuriireLimitOverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKuriireLimitOverGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKuriireLimitOverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKuriireLimitOverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKuriireLimitOverGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitOverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKuriireLimitOverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKuriireLimitOverGaku.Location = New System.Drawing.Point(680, 124)
        Me.txtKuriireLimitOverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKuriireLimitOverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKuriireLimitOverGaku.Name = "txtKuriireLimitOverGaku"
        Me.txtKuriireLimitOverGaku.ReadOnly = True
        Me.txtKuriireLimitOverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKuriireLimitOverGaku.Size = New System.Drawing.Size(126, 21)
        Me.txtKuriireLimitOverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKuriireLimitOverGaku.TabIndex = 2
        Me.txtKuriireLimitOverGaku.TabStop = False
        Me.txtKuriireLimitOverGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKuriireLimitOverGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKuriireLimitOverGaku.Value = Nothing
        '
        'txtHokenKinTotal
        '
        Me.txtHokenKinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenKinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenKinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtHokenKinTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHokenKinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenKinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenKinTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHokenKinTotal.Location = New System.Drawing.Point(284, 124)
        Me.txtHokenKinTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenKinTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenKinTotal.Name = "txtHokenKinTotal"
        Me.txtHokenKinTotal.ReadOnly = True
        Me.txtHokenKinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHokenKinTotal.Size = New System.Drawing.Size(126, 21)
        Me.txtHokenKinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenKinTotal.TabIndex = 1
        Me.txtHokenKinTotal.TabStop = False
        Me.txtHokenKinTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHokenKinTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHokenKinTotal.Value = Nothing
        '
        'txtSaigaiDate
        '
        Me.txtSaigaiDate.ButtonWidth = 10
        Me.txtSaigaiDate.Day = 0
        Me.txtSaigaiDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSaigaiDate.Era = "令和"
        Me.txtSaigaiDate.EraNumber = 5
        Me.txtSaigaiDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSaigaiDate.EraSetting = True
        Me.txtSaigaiDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiDate.Location = New System.Drawing.Point(284, 17)
        Me.txtSaigaiDate.Month = 0
        Me.txtSaigaiDate.Name = "txtSaigaiDate"
        Me.txtSaigaiDate.Size = New System.Drawing.Size(130, 20)
        Me.txtSaigaiDate.TabIndex = 0
        Me.txtSaigaiDate.Value = New Date(CType(0, Long))
        Me.txtSaigaiDate.Year = 0
        '
        'lblKuriireLimitOverGaku_2
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitOverGaku_2.Appearance = Appearance18
        Me.lblKuriireLimitOverGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitOverGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitOverGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitOverGaku_2.JustifyFull = True
        Me.lblKuriireLimitOverGaku_2.Location = New System.Drawing.Point(501, 125)
        Me.lblKuriireLimitOverGaku_2.Name = "lblKuriireLimitOverGaku_2"
        Me.lblKuriireLimitOverGaku_2.Size = New System.Drawing.Size(64, 19)
        Me.lblKuriireLimitOverGaku_2.TabIndex = 0
        Me.lblKuriireLimitOverGaku_2.Text = "(5)－(6)"
        Me.lblKuriireLimitOverGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKimatsuSaigaiSonshitsuZandaka_2
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Appearance = Appearance15
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.JustifyFull = True
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Location = New System.Drawing.Point(501, 189)
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Name = "lblKimatsuSaigaiSonshitsuZandaka_2"
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Size = New System.Drawing.Size(64, 19)
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.TabIndex = 0
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.Text = "(5)－(7)"
        Me.lblKimatsuSaigaiSonshitsuZandaka_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNounyuLimitGaku_2
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNounyuLimitGaku_2.Appearance = Appearance5
        Me.lblNounyuLimitGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNounyuLimitGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNounyuLimitGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNounyuLimitGaku_2.JustifyFull = True
        Me.lblNounyuLimitGaku_2.Location = New System.Drawing.Point(103, 189)
        Me.lblNounyuLimitGaku_2.Name = "lblNounyuLimitGaku_2"
        Me.lblNounyuLimitGaku_2.Size = New System.Drawing.Size(68, 19)
        Me.lblNounyuLimitGaku_2.TabIndex = 0
        Me.lblNounyuLimitGaku_2.Text = "(2)－(3)"
        Me.lblNounyuLimitGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKimatsuSaigaiSonshitsuZandaka_1
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Appearance = Appearance9
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.JustifyFull = True
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Location = New System.Drawing.Point(427, 173)
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Name = "lblKimatsuSaigaiSonshitsuZandaka_1"
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Size = New System.Drawing.Size(212, 19)
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.TabIndex = 0
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.Text = "期末災害損失特別勘定残高"
        Me.lblKimatsuSaigaiSonshitsuZandaka_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblNounyuLimitGaku_1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblNounyuLimitGaku_1.Appearance = Appearance13
        Me.lblNounyuLimitGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNounyuLimitGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNounyuLimitGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNounyuLimitGaku_1.JustifyFull = True
        Me.lblNounyuLimitGaku_1.Location = New System.Drawing.Point(29, 173)
        Me.lblNounyuLimitGaku_1.Name = "lblNounyuLimitGaku_1"
        Me.lblNounyuLimitGaku_1.Size = New System.Drawing.Size(217, 19)
        Me.lblNounyuLimitGaku_1.TabIndex = 0
        Me.lblNounyuLimitGaku_1.Text = "繰入限度額"
        Me.lblNounyuLimitGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHokenKinTotal_2
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblHokenKinTotal_2.Appearance = Appearance20
        Me.lblHokenKinTotal_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenKinTotal_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenKinTotal_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKinTotal_2.JustifyFull = True
        Me.lblHokenKinTotal_2.Location = New System.Drawing.Point(77, 134)
        Me.lblHokenKinTotal_2.Name = "lblHokenKinTotal_2"
        Me.lblHokenKinTotal_2.Size = New System.Drawing.Size(121, 19)
        Me.lblHokenKinTotal_2.TabIndex = 0
        Me.lblHokenKinTotal_2.Text = "(18の合計額)"
        Me.lblHokenKinTotal_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHokenKinTotal_1
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHokenKinTotal_1.Appearance = Appearance19
        Me.lblHokenKinTotal_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenKinTotal_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenKinTotal_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHokenKinTotal_1.JustifyFull = True
        Me.lblHokenKinTotal_1.Location = New System.Drawing.Point(29, 118)
        Me.lblHokenKinTotal_1.Name = "lblHokenKinTotal_1"
        Me.lblHokenKinTotal_1.Size = New System.Drawing.Size(217, 19)
        Me.lblHokenKinTotal_1.TabIndex = 0
        Me.lblHokenKinTotal_1.Text = "保険金等の額の合計額"
        Me.lblHokenKinTotal_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitOverGaku_3
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitOverGaku_3.Appearance = Appearance21
        Me.lblKuriireLimitOverGaku_3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitOverGaku_3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitOverGaku_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitOverGaku_3.JustifyFull = True
        Me.lblKuriireLimitOverGaku_3.Location = New System.Drawing.Point(444, 143)
        Me.lblKuriireLimitOverGaku_3.Name = "lblKuriireLimitOverGaku_3"
        Me.lblKuriireLimitOverGaku_3.Size = New System.Drawing.Size(179, 19)
        Me.lblKuriireLimitOverGaku_3.TabIndex = 0
        Me.lblKuriireLimitOverGaku_3.Text = "(マイナスの場合は0)"
        Me.lblKuriireLimitOverGaku_3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitOverGaku_1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitOverGaku_1.Appearance = Appearance10
        Me.lblKuriireLimitOverGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitOverGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitOverGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitOverGaku_1.JustifyFull = True
        Me.lblKuriireLimitOverGaku_1.Location = New System.Drawing.Point(427, 109)
        Me.lblKuriireLimitOverGaku_1.Name = "lblKuriireLimitOverGaku_1"
        Me.lblKuriireLimitOverGaku_1.Size = New System.Drawing.Size(212, 19)
        Me.lblKuriireLimitOverGaku_1.TabIndex = 0
        Me.lblKuriireLimitOverGaku_1.Text = "繰入限度超過額"
        Me.lblKuriireLimitOverGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitGaku_2
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitGaku_2.Appearance = Appearance22
        Me.lblKuriireLimitGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitGaku_2.JustifyFull = True
        Me.lblKuriireLimitGaku_2.Location = New System.Drawing.Point(521, 80)
        Me.lblKuriireLimitGaku_2.Name = "lblKuriireLimitGaku_2"
        Me.lblKuriireLimitGaku_2.Size = New System.Drawing.Size(24, 19)
        Me.lblKuriireLimitGaku_2.TabIndex = 0
        Me.lblKuriireLimitGaku_2.Text = "(4)"
        Me.lblKuriireLimitGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKuriireLimitGaku_1
        '
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitGaku_1.Appearance = Appearance23
        Me.lblKuriireLimitGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKuriireLimitGaku_1.JustifyFull = True
        Me.lblKuriireLimitGaku_1.Location = New System.Drawing.Point(427, 64)
        Me.lblKuriireLimitGaku_1.Name = "lblKuriireLimitGaku_1"
        Me.lblKuriireLimitGaku_1.Size = New System.Drawing.Size(212, 19)
        Me.lblKuriireLimitGaku_1.TabIndex = 0
        Me.lblKuriireLimitGaku_1.Text = "繰入限度額"
        Me.lblKuriireLimitGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblMitsumoriTotal_2
        '
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblMitsumoriTotal_2.Appearance = Appearance6
        Me.lblMitsumoriTotal_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMitsumoriTotal_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMitsumoriTotal_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMitsumoriTotal_2.JustifyFull = True
        Me.lblMitsumoriTotal_2.Location = New System.Drawing.Point(77, 80)
        Me.lblMitsumoriTotal_2.Name = "lblMitsumoriTotal_2"
        Me.lblMitsumoriTotal_2.Size = New System.Drawing.Size(121, 19)
        Me.lblMitsumoriTotal_2.TabIndex = 0
        Me.lblMitsumoriTotal_2.Text = "(17の合計額)"
        Me.lblMitsumoriTotal_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(668, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(647, 1)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(419, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 216)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'lblTokiKuriireGaku
        '
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblTokiKuriireGaku.Appearance = Appearance24
        Me.lblTokiKuriireGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKuriireGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKuriireGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKuriireGaku.JustifyFull = True
        Me.lblTokiKuriireGaku.Location = New System.Drawing.Point(427, 11)
        Me.lblTokiKuriireGaku.Name = "lblTokiKuriireGaku"
        Me.lblTokiKuriireGaku.Size = New System.Drawing.Size(212, 33)
        Me.lblTokiKuriireGaku.TabIndex = 0
        Me.lblTokiKuriireGaku.Text = "当期繰入額"
        Me.lblTokiKuriireGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKimatsuSaigaiSonshitsuZandakaNo
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Appearance = Appearance16
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.JustifyFull = True
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Location = New System.Drawing.Point(653, 173)
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Name = "lblKimatsuSaigaiSonshitsuZandakaNo"
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.TabIndex = 0
        Me.lblKimatsuSaigaiSonshitsuZandakaNo.Text = "8"
        '
        'lblKuriireLimitOverGakuNo
        '
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitOverGakuNo.Appearance = Appearance27
        Me.lblKuriireLimitOverGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitOverGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitOverGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKuriireLimitOverGakuNo.JustifyFull = True
        Me.lblKuriireLimitOverGakuNo.Location = New System.Drawing.Point(653, 119)
        Me.lblKuriireLimitOverGakuNo.Name = "lblKuriireLimitOverGakuNo"
        Me.lblKuriireLimitOverGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKuriireLimitOverGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKuriireLimitOverGakuNo.TabIndex = 0
        Me.lblKuriireLimitOverGakuNo.Text = "7"
        '
        'lblNounyuLimitGakuNo
        '
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblNounyuLimitGakuNo.Appearance = Appearance28
        Me.lblNounyuLimitGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNounyuLimitGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNounyuLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblNounyuLimitGakuNo.JustifyFull = True
        Me.lblNounyuLimitGakuNo.Location = New System.Drawing.Point(258, 173)
        Me.lblNounyuLimitGakuNo.Name = "lblNounyuLimitGakuNo"
        Me.lblNounyuLimitGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNounyuLimitGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblNounyuLimitGakuNo.TabIndex = 0
        Me.lblNounyuLimitGakuNo.Text = "4"
        '
        'lblKuriireLimitGakuNo
        '
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKuriireLimitGakuNo.Appearance = Appearance29
        Me.lblKuriireLimitGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKuriireLimitGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKuriireLimitGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKuriireLimitGakuNo.JustifyFull = True
        Me.lblKuriireLimitGakuNo.Location = New System.Drawing.Point(653, 65)
        Me.lblKuriireLimitGakuNo.Name = "lblKuriireLimitGakuNo"
        Me.lblKuriireLimitGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKuriireLimitGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKuriireLimitGakuNo.TabIndex = 0
        Me.lblKuriireLimitGakuNo.Text = "6"
        '
        'lblHokenKinTotalNo
        '
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblHokenKinTotalNo.Appearance = Appearance30
        Me.lblHokenKinTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHokenKinTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHokenKinTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHokenKinTotalNo.JustifyFull = True
        Me.lblHokenKinTotalNo.Location = New System.Drawing.Point(258, 119)
        Me.lblHokenKinTotalNo.Name = "lblHokenKinTotalNo"
        Me.lblHokenKinTotalNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHokenKinTotalNo.Size = New System.Drawing.Size(16, 33)
        Me.lblHokenKinTotalNo.TabIndex = 0
        Me.lblHokenKinTotalNo.Text = "3"
        '
        'lblTokiKuriireGakuNo
        '
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblTokiKuriireGakuNo.Appearance = Appearance31
        Me.lblTokiKuriireGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTokiKuriireGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTokiKuriireGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblTokiKuriireGakuNo.JustifyFull = True
        Me.lblTokiKuriireGakuNo.Location = New System.Drawing.Point(653, 11)
        Me.lblTokiKuriireGakuNo.Name = "lblTokiKuriireGakuNo"
        Me.lblTokiKuriireGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblTokiKuriireGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblTokiKuriireGakuNo.TabIndex = 0
        Me.lblTokiKuriireGakuNo.Text = "5"
        '
        'lblMitsumoriTotalNo
        '
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblMitsumoriTotalNo.Appearance = Appearance32
        Me.lblMitsumoriTotalNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMitsumoriTotalNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMitsumoriTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMitsumoriTotalNo.JustifyFull = True
        Me.lblMitsumoriTotalNo.Location = New System.Drawing.Point(258, 65)
        Me.lblMitsumoriTotalNo.Name = "lblMitsumoriTotalNo"
        Me.lblMitsumoriTotalNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMitsumoriTotalNo.Size = New System.Drawing.Size(16, 33)
        Me.lblMitsumoriTotalNo.TabIndex = 0
        Me.lblMitsumoriTotalNo.Text = "2"
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine5.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'pnl3
        '
        Me.pnl3.AutoScroll = True
        Me.pnl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnl3.Controls.Add(Me.JalnorexLine33)
        Me.pnl3.Controls.Add(Me.JalnorexLine27)
        Me.pnl3.Controls.Add(Me.dgdSaigaiSonkinMeisai)
        Me.pnl3.Controls.Add(Me.JalnorexLine34)
        Me.pnl3.Controls.Add(Me.JalnorexLine32)
        Me.pnl3.Controls.Add(Me.JalnorexLine30)
        Me.pnl3.Controls.Add(Me.JalnorexLine22)
        Me.pnl3.Controls.Add(Me.JalnorexLine31)
        Me.pnl3.Controls.Add(Me.JalnorexLine29)
        Me.pnl3.Controls.Add(Me.JalnorexLine28)
        Me.pnl3.Controls.Add(Me.JalnorexLine25)
        Me.pnl3.Controls.Add(Me.JalnorexLine21)
        Me.pnl3.Controls.Add(Me.JalnorexLine5)
        Me.pnl3.Controls.Add(Me.JalnorexLine20)
        Me.pnl3.Controls.Add(Me.JalnorexLine16)
        Me.pnl3.Controls.Add(Me.JalnorexLine17)
        Me.pnl3.Controls.Add(Me.JalnorexLine15)
        Me.pnl3.Controls.Add(Me.JalnorexLine18)
        Me.pnl3.Controls.Add(Me.JalnorexLine19)
        Me.pnl3.Controls.Add(Me.JalnorexLine23)
        Me.pnl3.Controls.Add(Me.lblYokuHokenKinNo)
        Me.pnl3.Controls.Add(Me.lblHiyouMitsumoriGakuNo)
        Me.pnl3.Controls.Add(Me.lblSashihikiMitsumoriGakuNo)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanGakuNo)
        Me.pnl3.Controls.Add(Me.lblMiShokyakuGakuNo)
        Me.pnl3.Controls.Add(Me.lblSaiShutokuGakuNo)
        Me.pnl3.Controls.Add(Me.lblHiyouMitsumoriGaku_2)
        Me.pnl3.Controls.Add(Me.lblYokuShuzenHiyouMitsumoriGaku_2)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanSaimoku_2)
        Me.pnl3.Controls.Add(Me.lblSashihikiMitsumoriGaku_2)
        Me.pnl3.Controls.Add(Me.lblHiyouMitsumoriGaku_1)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoGaku_2)
        Me.pnl3.Controls.Add(Me.lblYokuShuzenHiyouMitsumoriGaku_1)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanName_2)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanSaimoku_1)
        Me.pnl3.Controls.Add(Me.lblYokuHokenKin)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanGaku)
        Me.pnl3.Controls.Add(Me.lblMiShokyakuGaku)
        Me.pnl3.Controls.Add(Me.lblSaiShutokuGaku)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoShisan)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoChobo)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanJigyoDate)
        Me.pnl3.Controls.Add(Me.lblSashihikiMitsumoriGaku_1)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoGaku_1)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanAddress)
        Me.pnl3.Controls.Add(Me.lblHisaiShisanName_1)
        Me.pnl3.Controls.Add(Me.lblYokuShuzenHiyouMitsumoriGakuNo)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoGakuNo)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoShisanNo)
        Me.pnl3.Controls.Add(Me.lblKachiGenshoChoboNo)
        Me.pnl3.Controls.Add(Me.JalnorexLine26)
        Me.pnl3.Controls.Add(Me.lblgroup4)
        Me.pnl3.Controls.Add(Me.lblgroup3)
        Me.pnl3.Controls.Add(Me.lblgroup2)
        Me.pnl3.Location = New System.Drawing.Point(0, 247)
        Me.pnl3.Name = "pnl3"
        Me.pnl3.Size = New System.Drawing.Size(817, 973)
        Me.pnl3.TabIndex = 1
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 970)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(817, 2)
        Me.JalnorexLine33.TabIndex = 1
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.LineWidth = 2
        Me.JalnorexLine27.Location = New System.Drawing.Point(815, 0)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(2, 971)
        Me.JalnorexLine27.TabIndex = 0
        Me.JalnorexLine27.TabStop = False
        '
        'dgdSaigaiSonkinMeisai
        '
        Me.dgdSaigaiSonkinMeisai.AllowTabsResize = False
        Me.dgdSaigaiSonkinMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dgdSaigaiSonkinMeisai.Controls.Add(Me.shtSaigaiSonkinMeisai)
        Me.dgdSaigaiSonkinMeisai.KeepHighlighted = False
        Me.dgdSaigaiSonkinMeisai.Location = New System.Drawing.Point(255, 0)
        Me.dgdSaigaiSonkinMeisai.Name = "dgdSaigaiSonkinMeisai"
        Me.dgdSaigaiSonkinMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdSaigaiSonkinMeisai.ShowTabs = False
        Me.dgdSaigaiSonkinMeisai.Size = New System.Drawing.Size(562, 971)
        Me.dgdSaigaiSonkinMeisai.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdSaigaiSonkinMeisai.TabIndex = 3
        '
        'shtSaigaiSonkinMeisai
        '
        Me.shtSaigaiSonkinMeisai.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtSaigaiSonkinMeisai.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtSaigaiSonkinMeisai.Data = CType(resources.GetObject("shtSaigaiSonkinMeisai.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtSaigaiSonkinMeisai.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Right
        Me.shtSaigaiSonkinMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.InOutHelp
        Me.shtSaigaiSonkinMeisai.HoldBackColor = System.Drawing.Color.Empty
        Me.shtSaigaiSonkinMeisai.HoldForeColor = System.Drawing.Color.Empty
        Me.shtSaigaiSonkinMeisai.Location = New System.Drawing.Point(1, 1)
        Me.shtSaigaiSonkinMeisai.Name = "shtSaigaiSonkinMeisai"
        Me.shtSaigaiSonkinMeisai.Size = New System.Drawing.Size(560, 952)
        Me.shtSaigaiSonkinMeisai.TabIndex = 0
        Me.shtSaigaiSonkinMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 952)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine34.TabIndex = 2
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine32.Location = New System.Drawing.Point(0, 884)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine30.Location = New System.Drawing.Point(0, 816)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine30.TabIndex = 0
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine22.Location = New System.Drawing.Point(0, 476)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine22.TabIndex = 0
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine31.Location = New System.Drawing.Point(25, 748)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine29.Location = New System.Drawing.Point(25, 680)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine29.TabIndex = 0
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine28.Location = New System.Drawing.Point(25, 612)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine25.Location = New System.Drawing.Point(25, 544)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine25.TabIndex = 0
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine21.Location = New System.Drawing.Point(25, 408)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine21.TabIndex = 0
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine20.Location = New System.Drawing.Point(25, 340)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine20.TabIndex = 0
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 272)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(267, 1)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine17.Location = New System.Drawing.Point(25, 204)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine15.Location = New System.Drawing.Point(25, 68)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine18.Location = New System.Drawing.Point(25, 136)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(242, 1)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(24, 0)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 816)
        Me.JalnorexLine19.TabIndex = 0
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(231, 272)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 680)
        Me.JalnorexLine23.TabIndex = 0
        Me.JalnorexLine23.TabStop = False
        '
        'lblYokuHokenKinNo
        '
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblYokuHokenKinNo.Appearance = Appearance33
        Me.lblYokuHokenKinNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuHokenKinNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuHokenKinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblYokuHokenKinNo.JustifyFull = True
        Me.lblYokuHokenKinNo.Location = New System.Drawing.Point(235, 903)
        Me.lblYokuHokenKinNo.Name = "lblYokuHokenKinNo"
        Me.lblYokuHokenKinNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokuHokenKinNo.Size = New System.Drawing.Size(16, 33)
        Me.lblYokuHokenKinNo.TabIndex = 0
        Me.lblYokuHokenKinNo.Text = "18"
        '
        'lblHiyouMitsumoriGakuNo
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblHiyouMitsumoriGakuNo.Appearance = Appearance25
        Me.lblHiyouMitsumoriGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiyouMitsumoriGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiyouMitsumoriGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHiyouMitsumoriGakuNo.JustifyFull = True
        Me.lblHiyouMitsumoriGakuNo.Location = New System.Drawing.Point(235, 835)
        Me.lblHiyouMitsumoriGakuNo.Name = "lblHiyouMitsumoriGakuNo"
        Me.lblHiyouMitsumoriGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHiyouMitsumoriGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblHiyouMitsumoriGakuNo.TabIndex = 0
        Me.lblHiyouMitsumoriGakuNo.Text = "17"
        '
        'lblSashihikiMitsumoriGakuNo
        '
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblSashihikiMitsumoriGakuNo.Appearance = Appearance26
        Me.lblSashihikiMitsumoriGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiMitsumoriGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiMitsumoriGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSashihikiMitsumoriGakuNo.JustifyFull = True
        Me.lblSashihikiMitsumoriGakuNo.Location = New System.Drawing.Point(235, 767)
        Me.lblSashihikiMitsumoriGakuNo.Name = "lblSashihikiMitsumoriGakuNo"
        Me.lblSashihikiMitsumoriGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSashihikiMitsumoriGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblSashihikiMitsumoriGakuNo.TabIndex = 0
        Me.lblSashihikiMitsumoriGakuNo.Text = "16"
        '
        'lblHisaiShisanGakuNo
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanGakuNo.Appearance = Appearance37
        Me.lblHisaiShisanGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblHisaiShisanGakuNo.JustifyFull = True
        Me.lblHisaiShisanGakuNo.Location = New System.Drawing.Point(235, 699)
        Me.lblHisaiShisanGakuNo.Name = "lblHisaiShisanGakuNo"
        Me.lblHisaiShisanGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblHisaiShisanGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblHisaiShisanGakuNo.TabIndex = 0
        Me.lblHisaiShisanGakuNo.Text = "15"
        '
        'lblMiShokyakuGakuNo
        '
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblMiShokyakuGakuNo.Appearance = Appearance36
        Me.lblMiShokyakuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMiShokyakuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMiShokyakuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblMiShokyakuGakuNo.JustifyFull = True
        Me.lblMiShokyakuGakuNo.Location = New System.Drawing.Point(235, 631)
        Me.lblMiShokyakuGakuNo.Name = "lblMiShokyakuGakuNo"
        Me.lblMiShokyakuGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblMiShokyakuGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblMiShokyakuGakuNo.TabIndex = 0
        Me.lblMiShokyakuGakuNo.Text = "14"
        '
        'lblSaiShutokuGakuNo
        '
        Appearance34.TextVAlignAsString = "Middle"
        Me.lblSaiShutokuGakuNo.Appearance = Appearance34
        Me.lblSaiShutokuGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaiShutokuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaiShutokuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblSaiShutokuGakuNo.JustifyFull = True
        Me.lblSaiShutokuGakuNo.Location = New System.Drawing.Point(235, 562)
        Me.lblSaiShutokuGakuNo.Name = "lblSaiShutokuGakuNo"
        Me.lblSaiShutokuGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSaiShutokuGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblSaiShutokuGakuNo.TabIndex = 0
        Me.lblSaiShutokuGakuNo.Text = "13"
        '
        'lblHiyouMitsumoriGaku_2
        '
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblHiyouMitsumoriGaku_2.Appearance = Appearance35
        Me.lblHiyouMitsumoriGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiyouMitsumoriGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiyouMitsumoriGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiyouMitsumoriGaku_2.JustifyFull = True
        Me.lblHiyouMitsumoriGaku_2.Location = New System.Drawing.Point(12, 849)
        Me.lblHiyouMitsumoriGaku_2.Name = "lblHiyouMitsumoriGaku_2"
        Me.lblHiyouMitsumoriGaku_2.Size = New System.Drawing.Size(208, 19)
        Me.lblHiyouMitsumoriGaku_2.TabIndex = 0
        Me.lblHiyouMitsumoriGaku_2.Text = "又は(16)のうち多い額）"
        Me.lblHiyouMitsumoriGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokuShuzenHiyouMitsumoriGaku_2
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Appearance = Appearance42
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.JustifyFull = True
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Location = New System.Drawing.Point(24, 509)
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Name = "lblYokuShuzenHiyouMitsumoriGaku_2"
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Size = New System.Drawing.Size(208, 19)
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.TabIndex = 0
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.Text = "修繕費用等の見積額"
        Me.lblYokuShuzenHiyouMitsumoriGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanSaimoku_2
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanSaimoku_2.Appearance = Appearance14
        Me.lblHisaiShisanSaimoku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanSaimoku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanSaimoku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanSaimoku_2.JustifyFull = True
        Me.lblHisaiShisanSaimoku_2.Location = New System.Drawing.Point(24, 169)
        Me.lblHisaiShisanSaimoku_2.Name = "lblHisaiShisanSaimoku_2"
        Me.lblHisaiShisanSaimoku_2.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanSaimoku_2.TabIndex = 0
        Me.lblHisaiShisanSaimoku_2.Text = "種類及び細目"
        Me.lblHisaiShisanSaimoku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiMitsumoriGaku_2
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblSashihikiMitsumoriGaku_2.Appearance = Appearance43
        Me.lblSashihikiMitsumoriGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiMitsumoriGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiMitsumoriGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiMitsumoriGaku_2.JustifyFull = True
        Me.lblSashihikiMitsumoriGaku_2.Location = New System.Drawing.Point(87, 782)
        Me.lblSashihikiMitsumoriGaku_2.Name = "lblSashihikiMitsumoriGaku_2"
        Me.lblSashihikiMitsumoriGaku_2.Size = New System.Drawing.Size(82, 19)
        Me.lblSashihikiMitsumoriGaku_2.TabIndex = 0
        Me.lblSashihikiMitsumoriGaku_2.Text = "(14)－(15)"
        Me.lblSashihikiMitsumoriGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHiyouMitsumoriGaku_1
        '
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblHiyouMitsumoriGaku_1.Appearance = Appearance46
        Me.lblHiyouMitsumoriGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHiyouMitsumoriGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHiyouMitsumoriGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHiyouMitsumoriGaku_1.JustifyFull = True
        Me.lblHiyouMitsumoriGaku_1.Location = New System.Drawing.Point(12, 833)
        Me.lblHiyouMitsumoriGaku_1.Name = "lblHiyouMitsumoriGaku_1"
        Me.lblHiyouMitsumoriGaku_1.Size = New System.Drawing.Size(208, 19)
        Me.lblHiyouMitsumoriGaku_1.TabIndex = 0
        Me.lblHiyouMitsumoriGaku_1.Text = "費用の見積額（(11)、(12)"
        Me.lblHiyouMitsumoriGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKachiGenshoGaku_2
        '
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoGaku_2.Appearance = Appearance47
        Me.lblKachiGenshoGaku_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoGaku_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoGaku_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKachiGenshoGaku_2.JustifyFull = True
        Me.lblKachiGenshoGaku_2.Location = New System.Drawing.Point(87, 441)
        Me.lblKachiGenshoGaku_2.Name = "lblKachiGenshoGaku_2"
        Me.lblKachiGenshoGaku_2.Size = New System.Drawing.Size(82, 19)
        Me.lblKachiGenshoGaku_2.TabIndex = 0
        Me.lblKachiGenshoGaku_2.Text = "(9)－(10)"
        Me.lblKachiGenshoGaku_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokuShuzenHiyouMitsumoriGaku_1
        '
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Appearance = Appearance48
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.JustifyFull = True
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Location = New System.Drawing.Point(24, 493)
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Name = "lblYokuShuzenHiyouMitsumoriGaku_1"
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Size = New System.Drawing.Size(208, 19)
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.TabIndex = 0
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.Text = "翌期以後の"
        Me.lblYokuShuzenHiyouMitsumoriGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanName_2
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanName_2.Appearance = Appearance17
        Me.lblHisaiShisanName_2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanName_2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanName_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanName_2.JustifyFull = True
        Me.lblHisaiShisanName_2.Location = New System.Drawing.Point(24, 32)
        Me.lblHisaiShisanName_2.Name = "lblHisaiShisanName_2"
        Me.lblHisaiShisanName_2.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanName_2.TabIndex = 0
        Me.lblHisaiShisanName_2.Text = "又は共通費用の費目"
        Me.lblHisaiShisanName_2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanSaimoku_1
        '
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanSaimoku_1.Appearance = Appearance49
        Me.lblHisaiShisanSaimoku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanSaimoku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanSaimoku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanSaimoku_1.JustifyFull = True
        Me.lblHisaiShisanSaimoku_1.Location = New System.Drawing.Point(24, 153)
        Me.lblHisaiShisanSaimoku_1.Name = "lblHisaiShisanSaimoku_1"
        Me.lblHisaiShisanSaimoku_1.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanSaimoku_1.TabIndex = 0
        Me.lblHisaiShisanSaimoku_1.Text = "構造、設備の"
        Me.lblHisaiShisanSaimoku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokuHokenKin
        '
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblYokuHokenKin.Appearance = Appearance50
        Me.lblYokuHokenKin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuHokenKin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuHokenKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYokuHokenKin.JustifyFull = True
        Me.lblYokuHokenKin.Location = New System.Drawing.Point(14, 908)
        Me.lblYokuHokenKin.Name = "lblYokuHokenKin"
        Me.lblYokuHokenKin.Size = New System.Drawing.Size(208, 19)
        Me.lblYokuHokenKin.TabIndex = 0
        Me.lblYokuHokenKin.Text = "翌期以後の保険金等の額"
        Me.lblYokuHokenKin.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanGaku
        '
        Appearance51.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanGaku.Appearance = Appearance51
        Me.lblHisaiShisanGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanGaku.JustifyFull = True
        Me.lblHisaiShisanGaku.Location = New System.Drawing.Point(24, 705)
        Me.lblHisaiShisanGaku.Name = "lblHisaiShisanGaku"
        Me.lblHisaiShisanGaku.Size = New System.Drawing.Size(208, 19)
        Me.lblHisaiShisanGaku.TabIndex = 0
        Me.lblHisaiShisanGaku.Text = "被災資産の価額"
        Me.lblHisaiShisanGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblMiShokyakuGaku
        '
        Appearance52.TextVAlignAsString = "Middle"
        Me.lblMiShokyakuGaku.Appearance = Appearance52
        Me.lblMiShokyakuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblMiShokyakuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMiShokyakuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMiShokyakuGaku.JustifyFull = True
        Me.lblMiShokyakuGaku.Location = New System.Drawing.Point(24, 637)
        Me.lblMiShokyakuGaku.Name = "lblMiShokyakuGaku"
        Me.lblMiShokyakuGaku.Size = New System.Drawing.Size(208, 19)
        Me.lblMiShokyakuGaku.TabIndex = 0
        Me.lblMiShokyakuGaku.Text = "未償却残額"
        Me.lblMiShokyakuGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaiShutokuGaku
        '
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblSaiShutokuGaku.Appearance = Appearance53
        Me.lblSaiShutokuGaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSaiShutokuGaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaiShutokuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaiShutokuGaku.JustifyFull = True
        Me.lblSaiShutokuGaku.Location = New System.Drawing.Point(24, 568)
        Me.lblSaiShutokuGaku.Name = "lblSaiShutokuGaku"
        Me.lblSaiShutokuGaku.Size = New System.Drawing.Size(208, 19)
        Me.lblSaiShutokuGaku.TabIndex = 0
        Me.lblSaiShutokuGaku.Text = "再取得価額等"
        Me.lblSaiShutokuGaku.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKachiGenshoShisan
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoShisan.Appearance = Appearance54
        Me.lblKachiGenshoShisan.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoShisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoShisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKachiGenshoShisan.JustifyFull = True
        Me.lblKachiGenshoShisan.Location = New System.Drawing.Point(24, 363)
        Me.lblKachiGenshoShisan.Name = "lblKachiGenshoShisan"
        Me.lblKachiGenshoShisan.Size = New System.Drawing.Size(208, 19)
        Me.lblKachiGenshoShisan.TabIndex = 0
        Me.lblKachiGenshoShisan.Text = "被災資産の価額"
        Me.lblKachiGenshoShisan.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKachiGenshoChobo
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoChobo.Appearance = Appearance55
        Me.lblKachiGenshoChobo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoChobo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoChobo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKachiGenshoChobo.JustifyFull = True
        Me.lblKachiGenshoChobo.Location = New System.Drawing.Point(24, 296)
        Me.lblKachiGenshoChobo.Name = "lblKachiGenshoChobo"
        Me.lblKachiGenshoChobo.Size = New System.Drawing.Size(208, 19)
        Me.lblKachiGenshoChobo.TabIndex = 0
        Me.lblKachiGenshoChobo.Text = "被災資産の帳簿価額"
        Me.lblKachiGenshoChobo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanJigyoDate
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanJigyoDate.Appearance = Appearance38
        Me.lblHisaiShisanJigyoDate.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanJigyoDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanJigyoDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanJigyoDate.JustifyFull = True
        Me.lblHisaiShisanJigyoDate.Location = New System.Drawing.Point(24, 229)
        Me.lblHisaiShisanJigyoDate.Name = "lblHisaiShisanJigyoDate"
        Me.lblHisaiShisanJigyoDate.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanJigyoDate.TabIndex = 0
        Me.lblHisaiShisanJigyoDate.Text = "事業の用に供した年月日"
        Me.lblHisaiShisanJigyoDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiMitsumoriGaku_1
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblSashihikiMitsumoriGaku_1.Appearance = Appearance39
        Me.lblSashihikiMitsumoriGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSashihikiMitsumoriGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSashihikiMitsumoriGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiMitsumoriGaku_1.JustifyFull = True
        Me.lblSashihikiMitsumoriGaku_1.Location = New System.Drawing.Point(24, 766)
        Me.lblSashihikiMitsumoriGaku_1.Name = "lblSashihikiMitsumoriGaku_1"
        Me.lblSashihikiMitsumoriGaku_1.Size = New System.Drawing.Size(208, 19)
        Me.lblSashihikiMitsumoriGaku_1.TabIndex = 0
        Me.lblSashihikiMitsumoriGaku_1.Text = "差引見積額"
        Me.lblSashihikiMitsumoriGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKachiGenshoGaku_1
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoGaku_1.Appearance = Appearance40
        Me.lblKachiGenshoGaku_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoGaku_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoGaku_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKachiGenshoGaku_1.JustifyFull = True
        Me.lblKachiGenshoGaku_1.Location = New System.Drawing.Point(24, 425)
        Me.lblKachiGenshoGaku_1.Name = "lblKachiGenshoGaku_1"
        Me.lblKachiGenshoGaku_1.Size = New System.Drawing.Size(208, 19)
        Me.lblKachiGenshoGaku_1.TabIndex = 0
        Me.lblKachiGenshoGaku_1.Text = "価値の減少額"
        Me.lblKachiGenshoGaku_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanAddress
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanAddress.Appearance = Appearance41
        Me.lblHisaiShisanAddress.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanAddress.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanAddress.JustifyFull = True
        Me.lblHisaiShisanAddress.Location = New System.Drawing.Point(24, 91)
        Me.lblHisaiShisanAddress.Name = "lblHisaiShisanAddress"
        Me.lblHisaiShisanAddress.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanAddress.TabIndex = 0
        Me.lblHisaiShisanAddress.Text = "被災資産の所在地"
        Me.lblHisaiShisanAddress.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblHisaiShisanName_1
        '
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblHisaiShisanName_1.Appearance = Appearance44
        Me.lblHisaiShisanName_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblHisaiShisanName_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblHisaiShisanName_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHisaiShisanName_1.JustifyFull = True
        Me.lblHisaiShisanName_1.Location = New System.Drawing.Point(24, 16)
        Me.lblHisaiShisanName_1.Name = "lblHisaiShisanName_1"
        Me.lblHisaiShisanName_1.Size = New System.Drawing.Size(231, 19)
        Me.lblHisaiShisanName_1.TabIndex = 0
        Me.lblHisaiShisanName_1.Text = "名称及び種類"
        Me.lblHisaiShisanName_1.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblYokuShuzenHiyouMitsumoriGakuNo
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Appearance = Appearance45
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.JustifyFull = True
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Location = New System.Drawing.Point(235, 495)
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Name = "lblYokuShuzenHiyouMitsumoriGakuNo"
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.TabIndex = 0
        Me.lblYokuShuzenHiyouMitsumoriGakuNo.Text = "12"
        '
        'lblKachiGenshoGakuNo
        '
        Appearance56.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoGakuNo.Appearance = Appearance56
        Me.lblKachiGenshoGakuNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKachiGenshoGakuNo.JustifyFull = True
        Me.lblKachiGenshoGakuNo.Location = New System.Drawing.Point(235, 427)
        Me.lblKachiGenshoGakuNo.Name = "lblKachiGenshoGakuNo"
        Me.lblKachiGenshoGakuNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKachiGenshoGakuNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKachiGenshoGakuNo.TabIndex = 0
        Me.lblKachiGenshoGakuNo.Text = "11"
        '
        'lblKachiGenshoShisanNo
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoShisanNo.Appearance = Appearance57
        Me.lblKachiGenshoShisanNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoShisanNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoShisanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKachiGenshoShisanNo.JustifyFull = True
        Me.lblKachiGenshoShisanNo.Location = New System.Drawing.Point(235, 356)
        Me.lblKachiGenshoShisanNo.Name = "lblKachiGenshoShisanNo"
        Me.lblKachiGenshoShisanNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKachiGenshoShisanNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKachiGenshoShisanNo.TabIndex = 0
        Me.lblKachiGenshoShisanNo.Text = "10"
        '
        'lblKachiGenshoChoboNo
        '
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKachiGenshoChoboNo.Appearance = Appearance58
        Me.lblKachiGenshoChoboNo.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKachiGenshoChoboNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKachiGenshoChoboNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKachiGenshoChoboNo.JustifyFull = True
        Me.lblKachiGenshoChoboNo.Location = New System.Drawing.Point(238, 289)
        Me.lblKachiGenshoChoboNo.Name = "lblKachiGenshoChoboNo"
        Me.lblKachiGenshoChoboNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKachiGenshoChoboNo.Size = New System.Drawing.Size(16, 33)
        Me.lblKachiGenshoChoboNo.TabIndex = 0
        Me.lblKachiGenshoChoboNo.Text = "9"
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.LineWidth = 2
        Me.JalnorexLine26.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(2, 971)
        Me.JalnorexLine26.TabIndex = 0
        Me.JalnorexLine26.TabStop = False
        '
        'lblgroup4
        '
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblgroup4.Appearance = Appearance59
        Me.lblgroup4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblgroup4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblgroup4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblgroup4.Location = New System.Drawing.Point(4, 483)
        Me.lblgroup4.Name = "lblgroup4"
        Me.lblgroup4.Size = New System.Drawing.Size(17, 327)
        Me.lblgroup4.TabIndex = 0
        Me.lblgroup4.Text = "修　繕　費　用　等　の　見　積　額"
        Me.lblgroup4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblgroup3
        '
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblgroup3.Appearance = Appearance60
        Me.lblgroup3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblgroup3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblgroup3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblgroup3.Location = New System.Drawing.Point(4, 277)
        Me.lblgroup3.Name = "lblgroup3"
        Me.lblgroup3.Size = New System.Drawing.Size(17, 196)
        Me.lblgroup3.TabIndex = 0
        Me.lblgroup3.Text = "価　値　の　減　少　額"
        Me.lblgroup3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblgroup2
        '
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblgroup2.Appearance = Appearance61
        Me.lblgroup2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblgroup2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblgroup2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblgroup2.Location = New System.Drawing.Point(4, 19)
        Me.lblgroup2.Name = "lblgroup2"
        Me.lblgroup2.Size = New System.Drawing.Size(17, 230)
        Me.lblgroup2.TabIndex = 0
        Me.lblgroup2.Text = "被　災　資　産　の　明　細"
        Me.lblgroup2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'pnl1
        '
        Me.pnl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnl1.AutoScroll = True
        Me.pnl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnl1.Controls.Add(Me.pnl2)
        Me.pnl1.Controls.Add(Me.pnl3)
        Me.pnl1.Location = New System.Drawing.Point(8, 33)
        Me.pnl1.Name = "pnl1"
        Me.pnl1.Size = New System.Drawing.Size(834, 470)
        Me.pnl1.TabIndex = 0
        '
        'guiShurui
        '
        Me.guiShurui.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.TopLeft
        Me.guiShurui.GuideSize = New System.Drawing.Size(280, 336)
        Me.guiShurui.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.guiShurui.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.guiShurui.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsSaigaiSonkin
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnl1)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblTitle)
        Me.Name = "frmHtsSaigaiSonkin"
        Me.ReportClassName = New String() {"HtsSaigaiSonkinEdit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.pnl1, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnl2.ResumeLayout(False)
        CType(Me.txtMitsumoriTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiKuriireGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKimatsuSaigaiSonshitsuZandaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNounyuLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKuriireLimitOverGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHokenKinTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl3.ResumeLayout(False)
        Me.dgdSaigaiSonkinMeisai.ResumeLayout(False)
        CType(Me.shtSaigaiSonkinMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
