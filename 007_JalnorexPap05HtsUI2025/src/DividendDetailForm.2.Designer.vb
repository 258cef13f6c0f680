Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB08x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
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
        Dim SheetToolTip1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim ComponentResourceManager1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsB08x01))
        Dim SheetToolTip2 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTip3 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTip4 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTip5 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim SheetToolTip6 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim SheetToolTip7 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine43 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine42 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine41 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlRishiGakuCalcMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtRishiKojoGakuCalcKbn = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblShiharaiRishiTotal2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShiharaiRishiTotal1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChokaSonkinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChokaSonkinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblFusaiSonkinSannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblFusaiSonkinSannyuGaku4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblFusaiSonkinSannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblFusaiSonkinSannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokiShiharaiRishiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokiShiharaiRishiGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShiharaiRishiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtChokaSonkinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblChokaSonkinSannyuGakuYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtFusaiSonkinSannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiShiharaiRishiGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRishiKojoGakuCalc = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRishiGakuCalcMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokiShiharaiRishiGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblFusaiSonkinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRishiKojoGakuCalcKbnNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblChokaSonkinSannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShiharaiRishiTotalNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHishihaiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdHishihaiMeisaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdHishihaiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHishihaiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlOtherMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdOtherMeisaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdOtherMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.lblOtherMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine38 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlKankeiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.dgdKankeiMeisaiTotal = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.dgdKankeiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine39 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKankeiMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlRenketsuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblRenketsuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtRenketsuHaitoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblRenketsuHaitoTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine108 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine107 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine106 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRenketsuNameNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRenketsuAddressNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRenketsuHaitoKeisanKikanNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRenketsuHaitoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblRenketsuHaitoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine105 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRenketsuHaitoKeisanKikan = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine104 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRenketsuAddress = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine103 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine102 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblRenketsuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdRenketsuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx()
        Me.JalnorexLine40 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHaitouGakuMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEkikinFusannyuGaku3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHishihaiHaitoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHishihaiHaitoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtHishihaiHaitoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtEkikinFusannyuGaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKogaishaHaitoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine78 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine72 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblOtherHaitoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOtherHaitoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblEkikinFusannyuGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEkikinFusannyuGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKogaishaHaitoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKogaishaHaitoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtOtherHaitoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblEn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEkikinFusannyuGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblHishihaiHaitoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblOtherHaitoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKanrenHojinHaitoGaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKanrenHojinHaitoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKanrenHojinHaitoGaku1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblEn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKogaishaHaitoGakuNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKanrenHojinHaitoGaku2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.btnHtsB06x01Inyo = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.SuspendLayout()
        Me.pnlRishiGakuCalcMeisai.SuspendLayout()
        CType(Me.txtRishiKojoGakuCalcKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokiShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShiharaiRishiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChokaSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFusaiSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHishihaiMeisai.SuspendLayout()
        CType(Me.dgdHishihaiMeisaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdHishihaiMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlOtherMeisai.SuspendLayout()
        CType(Me.dgdOtherMeisaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdOtherMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKankeiMeisai.SuspendLayout()
        CType(Me.dgdKankeiMeisaiTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdKankeiMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlRenketsuMeisai.SuspendLayout()
        CType(Me.txtRenketsuHaitoTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgdRenketsuMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHishihaiHaitoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKogaishaHaitoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOtherHaitoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKanrenHojinHaitoGaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.MoveShiftEnter = True
        Me.btnAffirmation.TabIndex = 18
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(390, 21)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "別表八（一）　受取配当等の益金不算入に関する明細書"
        '
        'pnlHtsHojinUketoriHaitoEkiFusannyu
        '
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.AutoScroll = True
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine42)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.pnlRishiGakuCalcMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.pnlHishihaiMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.pnlOtherMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.pnlKankeiMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.pnlRenketsuMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblHaitouGakuMeisai)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEkikinFusannyuGaku3)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblHishihaiHaitoGaku1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblHishihaiHaitoGaku2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.txtHishihaiHaitoGaku)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.txtEkikinFusannyuGaku)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKogaishaHaitoGaku1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine78)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine72)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblOtherHaitoGaku2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblOtherHaitoGaku1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEkikinFusannyuGaku2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEkikinFusannyuGaku1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKogaishaHaitoGaku2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.txtKogaishaHaitoGaku)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.txtOtherHaitoGaku)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEn2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEkikinFusannyuGakuNo)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblHishihaiHaitoGakuNo)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblOtherHaitoGakuNo)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.txtKanrenHojinHaitoGaku)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKanrenHojinHaitoGakuNo)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKanrenHojinHaitoGaku1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblEn1)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKogaishaHaitoGakuNo)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Controls.Add(Me.lblKanrenHojinHaitoGaku2)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Location = New System.Drawing.Point(4, 34)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Name = "pnlHtsHojinUketoriHaitoEkiFusannyu"
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.Size = New System.Drawing.Size(839, 472)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.TabIndex = 4
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.LineWidth = 2
        Me.JalnorexLine43.Location = New System.Drawing.Point(0, 2208)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine43.TabIndex = 1956
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine42.LineWidth = 2
        Me.JalnorexLine42.Location = New System.Drawing.Point(819, 0)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(2, 2210)
        Me.JalnorexLine42.TabIndex = 1955
        Me.JalnorexLine42.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(2, 2208)
        Me.JalnorexLine41.TabIndex = 173
        Me.JalnorexLine41.TabStop = False
        '
        'pnlRishiGakuCalcMeisai
        '
        Me.pnlRishiGakuCalcMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.txtRishiKojoGakuCalcKbn)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblShiharaiRishiTotal2)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblShiharaiRishiTotal1)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblChokaSonkinSannyuGaku2)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblChokaSonkinSannyuGaku1)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblFusaiSonkinSannyuGaku1)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblFusaiSonkinSannyuGaku4)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblFusaiSonkinSannyuGaku3)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblFusaiSonkinSannyuGaku2)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.txtTokiShiharaiRishiGaku)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblTokiShiharaiRishiGakuYen)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.txtShiharaiRishiTotal)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine12)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.txtChokaSonkinSannyuGaku)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine11)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine10)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblChokaSonkinSannyuGakuYen)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.txtFusaiSonkinSannyuGaku)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine5)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine9)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblTokiShiharaiRishiGaku)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine8)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine13)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine14)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblRishiKojoGakuCalc)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine15)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblRishiGakuCalcMeisai)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine18)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.JalnorexLine24)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblTokiShiharaiRishiGakuNo)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblFusaiSonkinSannyuGakuNo)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblRishiKojoGakuCalcKbnNo)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblChokaSonkinSannyuGakuNo)
        Me.pnlRishiGakuCalcMeisai.Controls.Add(Me.lblShiharaiRishiTotalNo)
        Me.pnlRishiGakuCalcMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRishiGakuCalcMeisai.Location = New System.Drawing.Point(0, 1962)
        Me.pnlRishiGakuCalcMeisai.Name = "pnlRishiGakuCalcMeisai"
        Me.pnlRishiGakuCalcMeisai.Size = New System.Drawing.Size(820, 249)
        Me.pnlRishiGakuCalcMeisai.TabIndex = 2053
        '
        'txtRishiKojoGakuCalcKbn
        '
        Me.txtRishiKojoGakuCalcKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRishiKojoGakuCalcKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRishiKojoGakuCalcKbn.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRishiKojoGakuCalcKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRishiKojoGakuCalcKbn.Location = New System.Drawing.Point(719, 42)
        Me.txtRishiKojoGakuCalcKbn.MaxLength = 20
        Me.txtRishiKojoGakuCalcKbn.Name = "txtRishiKojoGakuCalcKbn"
        Me.txtRishiKojoGakuCalcKbn.ReadOnly = True
        Me.txtRishiKojoGakuCalcKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRishiKojoGakuCalcKbn.Size = New System.Drawing.Size(60, 20)
        Me.txtRishiKojoGakuCalcKbn.TabIndex = 13
        Me.txtRishiKojoGakuCalcKbn.TabStop = False
        Me.txtRishiKojoGakuCalcKbn.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtRishiKojoGakuCalcKbn.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'lblShiharaiRishiTotal2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShiharaiRishiTotal2.Appearance = Appearance1
        Me.lblShiharaiRishiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiRishiTotal2.JustifyFull = True
        Me.lblShiharaiRishiTotal2.JustifyPaddingLeft = 1
        Me.lblShiharaiRishiTotal2.JustifyPaddingRight = 1
        Me.lblShiharaiRishiTotal2.Location = New System.Drawing.Point(479, 205)
        Me.lblShiharaiRishiTotal2.Name = "lblShiharaiRishiTotal2"
        Me.lblShiharaiRishiTotal2.Size = New System.Drawing.Size(116, 20)
        Me.lblShiharaiRishiTotal2.TabIndex = 2001
        Me.lblShiharaiRishiTotal2.Text = "(35)－(36)＋(37)"
        '
        'lblShiharaiRishiTotal1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblShiharaiRishiTotal1.Appearance = Appearance2
        Me.lblShiharaiRishiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiRishiTotal1.JustifyFull = True
        Me.lblShiharaiRishiTotal1.JustifyPaddingLeft = 1
        Me.lblShiharaiRishiTotal1.JustifyPaddingRight = 1
        Me.lblShiharaiRishiTotal1.Location = New System.Drawing.Point(416, 186)
        Me.lblShiharaiRishiTotal1.Name = "lblShiharaiRishiTotal1"
        Me.lblShiharaiRishiTotal1.Size = New System.Drawing.Size(242, 20)
        Me.lblShiharaiRishiTotal1.TabIndex = 2001
        Me.lblShiharaiRishiTotal1.Text = "支払利子等の額の合計額"
        '
        'lblChokaSonkinSannyuGaku2
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblChokaSonkinSannyuGaku2.Appearance = Appearance3
        Me.lblChokaSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaSonkinSannyuGaku2.JustifyFull = True
        Me.lblChokaSonkinSannyuGaku2.JustifyPaddingLeft = 1
        Me.lblChokaSonkinSannyuGaku2.JustifyPaddingRight = 1
        Me.lblChokaSonkinSannyuGaku2.Location = New System.Drawing.Point(446, 122)
        Me.lblChokaSonkinSannyuGaku2.Name = "lblChokaSonkinSannyuGaku2"
        Me.lblChokaSonkinSannyuGaku2.Size = New System.Drawing.Size(182, 20)
        Me.lblChokaSonkinSannyuGaku2.TabIndex = 2001
        Me.lblChokaSonkinSannyuGaku2.Text = "(別表十七(二の三)「10」)"
        '
        'lblChokaSonkinSannyuGaku1
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblChokaSonkinSannyuGaku1.Appearance = Appearance4
        Me.lblChokaSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaSonkinSannyuGaku1.JustifyFull = True
        Me.lblChokaSonkinSannyuGaku1.JustifyPaddingLeft = 1
        Me.lblChokaSonkinSannyuGaku1.JustifyPaddingRight = 1
        Me.lblChokaSonkinSannyuGaku1.Location = New System.Drawing.Point(416, 101)
        Me.lblChokaSonkinSannyuGaku1.Name = "lblChokaSonkinSannyuGaku1"
        Me.lblChokaSonkinSannyuGaku1.Size = New System.Drawing.Size(242, 20)
        Me.lblChokaSonkinSannyuGaku1.TabIndex = 2001
        Me.lblChokaSonkinSannyuGaku1.Text = "超過利子額の損金算入額"
        '
        'lblFusaiSonkinSannyuGaku1
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblFusaiSonkinSannyuGaku1.Appearance = Appearance5
        Me.lblFusaiSonkinSannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiSonkinSannyuGaku1.JustifyFull = True
        Me.lblFusaiSonkinSannyuGaku1.JustifyPaddingLeft = 1
        Me.lblFusaiSonkinSannyuGaku1.JustifyPaddingRight = 1
        Me.lblFusaiSonkinSannyuGaku1.Location = New System.Drawing.Point(2, 160)
        Me.lblFusaiSonkinSannyuGaku1.Name = "lblFusaiSonkinSannyuGaku1"
        Me.lblFusaiSonkinSannyuGaku1.Size = New System.Drawing.Size(253, 14)
        Me.lblFusaiSonkinSannyuGaku1.TabIndex = 0
        Me.lblFusaiSonkinSannyuGaku1.Text = "国外支配株主等に係る負債の利子等の"
        '
        'lblFusaiSonkinSannyuGaku4
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblFusaiSonkinSannyuGaku4.Appearance = Appearance6
        Me.lblFusaiSonkinSannyuGaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiSonkinSannyuGaku4.JustifyFull = True
        Me.lblFusaiSonkinSannyuGaku4.JustifyPaddingLeft = 1
        Me.lblFusaiSonkinSannyuGaku4.JustifyPaddingRight = 1
        Me.lblFusaiSonkinSannyuGaku4.Location = New System.Drawing.Point(2, 202)
        Me.lblFusaiSonkinSannyuGaku4.Name = "lblFusaiSonkinSannyuGaku4"
        Me.lblFusaiSonkinSannyuGaku4.Size = New System.Drawing.Size(253, 14)
        Me.lblFusaiSonkinSannyuGaku4.TabIndex = 0
        Me.lblFusaiSonkinSannyuGaku4.Text = "資本に対応する負債の利子の損金不算入額"
        '
        'lblFusaiSonkinSannyuGaku3
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblFusaiSonkinSannyuGaku3.Appearance = Appearance7
        Me.lblFusaiSonkinSannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiSonkinSannyuGaku3.JustifyFull = True
        Me.lblFusaiSonkinSannyuGaku3.JustifyPaddingLeft = 1
        Me.lblFusaiSonkinSannyuGaku3.JustifyPaddingRight = 1
        Me.lblFusaiSonkinSannyuGaku3.Location = New System.Drawing.Point(2, 188)
        Me.lblFusaiSonkinSannyuGaku3.Name = "lblFusaiSonkinSannyuGaku3"
        Me.lblFusaiSonkinSannyuGaku3.Size = New System.Drawing.Size(253, 14)
        Me.lblFusaiSonkinSannyuGaku3.TabIndex = 0
        Me.lblFusaiSonkinSannyuGaku3.Text = "不算入額又は恒久的施設に帰せられるべき"
        '
        'lblFusaiSonkinSannyuGaku2
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblFusaiSonkinSannyuGaku2.Appearance = Appearance8
        Me.lblFusaiSonkinSannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiSonkinSannyuGaku2.JustifyFull = True
        Me.lblFusaiSonkinSannyuGaku2.JustifyPaddingLeft = 1
        Me.lblFusaiSonkinSannyuGaku2.JustifyPaddingRight = 1
        Me.lblFusaiSonkinSannyuGaku2.Location = New System.Drawing.Point(2, 174)
        Me.lblFusaiSonkinSannyuGaku2.Name = "lblFusaiSonkinSannyuGaku2"
        Me.lblFusaiSonkinSannyuGaku2.Size = New System.Drawing.Size(253, 14)
        Me.lblFusaiSonkinSannyuGaku2.TabIndex = 0
        Me.lblFusaiSonkinSannyuGaku2.Text = "損金不算入額、対象純支払利子等の損金"
        '
        'txtTokiShiharaiRishiGaku
        '
        Me.txtTokiShiharaiRishiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiShiharaiRishiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTokiShiharaiRishiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShiharaiRishiGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiShiharaiRishiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiShiharaiRishiGaku.Location = New System.Drawing.Point(277, 95)
        Me.txtTokiShiharaiRishiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiShiharaiRishiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiShiharaiRishiGaku.Name = "txtTokiShiharaiRishiGaku"
        Me.txtTokiShiharaiRishiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiShiharaiRishiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiShiharaiRishiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiShiharaiRishiGaku.TabIndex = 14
        Me.txtTokiShiharaiRishiGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTokiShiharaiRishiGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTokiShiharaiRishiGaku.Value = Nothing
        '
        'lblTokiShiharaiRishiGakuYen
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTokiShiharaiRishiGakuYen.Appearance = Appearance9
        Me.lblTokiShiharaiRishiGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShiharaiRishiGakuYen.JustifyFull = True
        Me.lblTokiShiharaiRishiGakuYen.JustifyPaddingLeft = 1
        Me.lblTokiShiharaiRishiGakuYen.JustifyPaddingRight = 1
        Me.lblTokiShiharaiRishiGakuYen.Location = New System.Drawing.Point(396, 79)
        Me.lblTokiShiharaiRishiGakuYen.Name = "lblTokiShiharaiRishiGakuYen"
        Me.lblTokiShiharaiRishiGakuYen.Size = New System.Drawing.Size(19, 19)
        Me.lblTokiShiharaiRishiGakuYen.TabIndex = 0
        Me.lblTokiShiharaiRishiGakuYen.Text = "円"
        '
        'txtShiharaiRishiTotal
        '
        Me.txtShiharaiRishiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiRishiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishiTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiRishiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShiharaiRishiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShiharaiRishiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiRishiTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShiharaiRishiTotal.Location = New System.Drawing.Point(681, 194)
        Me.txtShiharaiRishiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishiTotal.Name = "txtShiharaiRishiTotal"
        Me.txtShiharaiRishiTotal.ReadOnly = True
        Me.txtShiharaiRishiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiRishiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtShiharaiRishiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishiTotal.TabIndex = 17
        Me.txtShiharaiRishiTotal.TabStop = False
        Me.txtShiharaiRishiTotal.Value = Nothing
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 246)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine12.TabIndex = 1997
        Me.JalnorexLine12.TabStop = False
        '
        'txtChokaSonkinSannyuGaku
        '
        Me.txtChokaSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChokaSonkinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChokaSonkinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaSonkinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChokaSonkinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChokaSonkinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaSonkinSannyuGaku.Location = New System.Drawing.Point(681, 110)
        Me.txtChokaSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChokaSonkinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChokaSonkinSannyuGaku.Name = "txtChokaSonkinSannyuGaku"
        Me.txtChokaSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChokaSonkinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtChokaSonkinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChokaSonkinSannyuGaku.TabIndex = 16
        Me.txtChokaSonkinSannyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtChokaSonkinSannyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtChokaSonkinSannyuGaku.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(255, 78)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 169)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(659, 24)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 223)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'lblChokaSonkinSannyuGakuYen
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblChokaSonkinSannyuGakuYen.Appearance = Appearance10
        Me.lblChokaSonkinSannyuGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaSonkinSannyuGakuYen.JustifyFull = True
        Me.lblChokaSonkinSannyuGakuYen.JustifyPaddingLeft = 1
        Me.lblChokaSonkinSannyuGakuYen.JustifyPaddingRight = 1
        Me.lblChokaSonkinSannyuGakuYen.Location = New System.Drawing.Point(800, 79)
        Me.lblChokaSonkinSannyuGakuYen.Name = "lblChokaSonkinSannyuGakuYen"
        Me.lblChokaSonkinSannyuGakuYen.Size = New System.Drawing.Size(19, 19)
        Me.lblChokaSonkinSannyuGakuYen.TabIndex = 0
        Me.lblChokaSonkinSannyuGakuYen.Text = "円"
        '
        'txtFusaiSonkinSannyuGaku
        '
        Me.txtFusaiSonkinSannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFusaiSonkinSannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFusaiSonkinSannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusaiSonkinSannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFusaiSonkinSannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFusaiSonkinSannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFusaiSonkinSannyuGaku.Location = New System.Drawing.Point(277, 174)
        Me.txtFusaiSonkinSannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFusaiSonkinSannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFusaiSonkinSannyuGaku.Name = "txtFusaiSonkinSannyuGaku"
        Me.txtFusaiSonkinSannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFusaiSonkinSannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtFusaiSonkinSannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFusaiSonkinSannyuGaku.TabIndex = 15
        Me.txtFusaiSonkinSannyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtFusaiSonkinSannyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtFusaiSonkinSannyuGaku.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(415, 78)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 169)
        Me.JalnorexLine5.TabIndex = 0
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(275, 78)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 169)
        Me.JalnorexLine9.TabIndex = 0
        Me.JalnorexLine9.TabStop = False
        '
        'lblTokiShiharaiRishiGaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTokiShiharaiRishiGaku.Appearance = Appearance11
        Me.lblTokiShiharaiRishiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShiharaiRishiGaku.JustifyFull = True
        Me.lblTokiShiharaiRishiGaku.JustifyPaddingLeft = 1
        Me.lblTokiShiharaiRishiGaku.JustifyPaddingRight = 1
        Me.lblTokiShiharaiRishiGaku.Location = New System.Drawing.Point(4, 97)
        Me.lblTokiShiharaiRishiGaku.Name = "lblTokiShiharaiRishiGaku"
        Me.lblTokiShiharaiRishiGaku.Size = New System.Drawing.Size(251, 20)
        Me.lblTokiShiharaiRishiGaku.TabIndex = 0
        Me.lblTokiShiharaiRishiGaku.Text = "当期に支払う利子等の額"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(1, 132)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(414, 1)
        Me.JalnorexLine8.TabIndex = 0
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(416, 162)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(404, 1)
        Me.JalnorexLine13.TabIndex = 0
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(679, 24)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 223)
        Me.JalnorexLine14.TabIndex = 0
        Me.JalnorexLine14.TabStop = False
        '
        'lblRishiKojoGakuCalc
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblRishiKojoGakuCalc.Appearance = Appearance12
        Me.lblRishiKojoGakuCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRishiKojoGakuCalc.JustifyFull = True
        Me.lblRishiKojoGakuCalc.JustifyPaddingLeft = 1
        Me.lblRishiKojoGakuCalc.JustifyPaddingRight = 1
        Me.lblRishiKojoGakuCalc.Location = New System.Drawing.Point(4, 42)
        Me.lblRishiKojoGakuCalc.Name = "lblRishiKojoGakuCalc"
        Me.lblRishiKojoGakuCalc.Size = New System.Drawing.Size(654, 20)
        Me.lblRishiKojoGakuCalc.TabIndex = 0
        Me.lblRishiKojoGakuCalc.Text = "令第19条第２項の規定による支払利子控除額の計算"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 78)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine15.TabIndex = 1994
        Me.JalnorexLine15.TabStop = False
        '
        'lblRishiGakuCalcMeisai
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblRishiGakuCalcMeisai.Appearance = Appearance13
        Me.lblRishiGakuCalcMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRishiGakuCalcMeisai.JustifyFull = True
        Me.lblRishiGakuCalcMeisai.JustifyPaddingLeft = 1
        Me.lblRishiGakuCalcMeisai.JustifyPaddingRight = 1
        Me.lblRishiGakuCalcMeisai.Location = New System.Drawing.Point(55, 4)
        Me.lblRishiGakuCalcMeisai.Name = "lblRishiGakuCalcMeisai"
        Me.lblRishiGakuCalcMeisai.Size = New System.Drawing.Size(712, 20)
        Me.lblRishiGakuCalcMeisai.TabIndex = 0
        Me.lblRishiGakuCalcMeisai.Text = "支払利子等の額の明細"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 24)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine24.TabIndex = 172
        Me.JalnorexLine24.TabStop = False
        '
        'lblTokiShiharaiRishiGakuNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTokiShiharaiRishiGakuNo.Appearance = Appearance14
        Me.lblTokiShiharaiRishiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShiharaiRishiGakuNo.Location = New System.Drawing.Point(256, 89)
        Me.lblTokiShiharaiRishiGakuNo.Name = "lblTokiShiharaiRishiGakuNo"
        Me.lblTokiShiharaiRishiGakuNo.Size = New System.Drawing.Size(20, 34)
        Me.lblTokiShiharaiRishiGakuNo.TabIndex = 0
        Me.lblTokiShiharaiRishiGakuNo.Text = "35"
        '
        'lblFusaiSonkinSannyuGakuNo
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblFusaiSonkinSannyuGakuNo.Appearance = Appearance15
        Me.lblFusaiSonkinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFusaiSonkinSannyuGakuNo.Location = New System.Drawing.Point(256, 169)
        Me.lblFusaiSonkinSannyuGakuNo.Name = "lblFusaiSonkinSannyuGakuNo"
        Me.lblFusaiSonkinSannyuGakuNo.Size = New System.Drawing.Size(20, 34)
        Me.lblFusaiSonkinSannyuGakuNo.TabIndex = 0
        Me.lblFusaiSonkinSannyuGakuNo.Text = "36"
        '
        'lblRishiKojoGakuCalcKbnNo
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblRishiKojoGakuCalcKbnNo.Appearance = Appearance16
        Me.lblRishiKojoGakuCalcKbnNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRishiKojoGakuCalcKbnNo.Location = New System.Drawing.Point(660, 35)
        Me.lblRishiKojoGakuCalcKbnNo.Name = "lblRishiKojoGakuCalcKbnNo"
        Me.lblRishiKojoGakuCalcKbnNo.Size = New System.Drawing.Size(20, 34)
        Me.lblRishiKojoGakuCalcKbnNo.TabIndex = 0
        Me.lblRishiKojoGakuCalcKbnNo.Text = "34"
        '
        'lblChokaSonkinSannyuGakuNo
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblChokaSonkinSannyuGakuNo.Appearance = Appearance17
        Me.lblChokaSonkinSannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaSonkinSannyuGakuNo.Location = New System.Drawing.Point(660, 105)
        Me.lblChokaSonkinSannyuGakuNo.Name = "lblChokaSonkinSannyuGakuNo"
        Me.lblChokaSonkinSannyuGakuNo.Size = New System.Drawing.Size(20, 34)
        Me.lblChokaSonkinSannyuGakuNo.TabIndex = 1996
        Me.lblChokaSonkinSannyuGakuNo.Text = "37"
        '
        'lblShiharaiRishiTotalNo
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblShiharaiRishiTotalNo.Appearance = Appearance18
        Me.lblShiharaiRishiTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiharaiRishiTotalNo.Location = New System.Drawing.Point(660, 188)
        Me.lblShiharaiRishiTotalNo.Name = "lblShiharaiRishiTotalNo"
        Me.lblShiharaiRishiTotalNo.Size = New System.Drawing.Size(20, 34)
        Me.lblShiharaiRishiTotalNo.TabIndex = 1999
        Me.lblShiharaiRishiTotalNo.Text = "38"
        '
        'pnlHishihaiMeisai
        '
        Me.pnlHishihaiMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHishihaiMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlHishihaiMeisai.Controls.Add(Me.dgdHishihaiMeisaiTotal)
        Me.pnlHishihaiMeisai.Controls.Add(Me.dgdHishihaiMeisai)
        Me.pnlHishihaiMeisai.Controls.Add(Me.JalnorexLine3)
        Me.pnlHishihaiMeisai.Controls.Add(Me.lblHishihaiMeisai)
        Me.pnlHishihaiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHishihaiMeisai.Location = New System.Drawing.Point(0, 1561)
        Me.pnlHishihaiMeisai.Name = "pnlHishihaiMeisai"
        Me.pnlHishihaiMeisai.Size = New System.Drawing.Size(820, 402)
        Me.pnlHishihaiMeisai.TabIndex = 2052
        '
        'dgdHishihaiMeisaiTotal
        '
        Me.dgdHishihaiMeisaiTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdHishihaiMeisaiTotal.ColumnFooters.Highlight = False
        Me.dgdHishihaiMeisaiTotal.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHishihaiMeisaiTotal.ColumnHeaders.Highlight = False
        Me.dgdHishihaiMeisaiTotal.CustomToolTipInfo = SheetToolTip1
        Me.dgdHishihaiMeisaiTotal.Data = CType(ComponentResourceManager1.GetObject("dgdHishihaiMeisaiTotal.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHishihaiMeisaiTotal.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdHishihaiMeisaiTotal.ExitOnArrows = True
        Me.dgdHishihaiMeisaiTotal.FreezeColumns = 1
        Me.dgdHishihaiMeisaiTotal.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdHishihaiMeisaiTotal.HighlightEditText = True
        Me.dgdHishihaiMeisaiTotal.KeepHighlighted = False
        Me.dgdHishihaiMeisaiTotal.Location = New System.Drawing.Point(33, 350)
        Me.dgdHishihaiMeisaiTotal.MaxMRows = 1
        Me.dgdHishihaiMeisaiTotal.Name = "dgdHishihaiMeisaiTotal"
        Me.dgdHishihaiMeisaiTotal.RowFooters.MaxMFooters = 1
        Me.dgdHishihaiMeisaiTotal.RowHeaders.MaxMHeaders = 1
        Me.dgdHishihaiMeisaiTotal.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdHishihaiMeisaiTotal.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdHishihaiMeisaiTotal.Size = New System.Drawing.Size(767, 47)
        Me.dgdHishihaiMeisaiTotal.TabIndex = 12
        Me.dgdHishihaiMeisaiTotal.TabStop = False
        Me.dgdHishihaiMeisaiTotal.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHishihaiMeisaiTotal.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'dgdHishihaiMeisai
        '
        Me.dgdHishihaiMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdHishihaiMeisai.ColumnFooters.Highlight = False
        Me.dgdHishihaiMeisai.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdHishihaiMeisai.ColumnHeaders.Highlight = False
        Me.dgdHishihaiMeisai.CustomToolTipInfo = SheetToolTip2
        Me.dgdHishihaiMeisai.Data = CType(ComponentResourceManager1.GetObject("dgdHishihaiMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdHishihaiMeisai.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdHishihaiMeisai.ExitOnArrows = True
        Me.dgdHishihaiMeisai.FreezeColumns = 1
        Me.dgdHishihaiMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdHishihaiMeisai.HighlightEditText = True
        Me.dgdHishihaiMeisai.KeepHighlighted = False
        Me.dgdHishihaiMeisai.Location = New System.Drawing.Point(33, 0)
        Me.dgdHishihaiMeisai.MaxMRows = 10
        Me.dgdHishihaiMeisai.Name = "dgdHishihaiMeisai"
        Me.dgdHishihaiMeisai.RowFooters.MaxMFooters = 10
        Me.dgdHishihaiMeisai.RowHeaders.MaxMHeaders = 10
        Me.dgdHishihaiMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdHishihaiMeisai.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdHishihaiMeisai.Size = New System.Drawing.Size(784, 350)
        Me.dgdHishihaiMeisai.TabIndex = 11
        Me.dgdHishihaiMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdHishihaiMeisai.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(32, -3)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 406)
        Me.JalnorexLine3.TabIndex = 1945
        Me.JalnorexLine3.TabStop = False
        '
        'lblHishihaiMeisai
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblHishihaiMeisai.Appearance = Appearance19
        Me.lblHishihaiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHishihaiMeisai.Location = New System.Drawing.Point(2, 11)
        Me.lblHishihaiMeisai.Name = "lblHishihaiMeisai"
        Me.lblHishihaiMeisai.Size = New System.Drawing.Size(29, 368)
        Me.lblHishihaiMeisai.TabIndex = 4
        Me.lblHishihaiMeisai.Text = vbCrLf & "非" & vbCrLf & vbCrLf & "支" & vbCrLf & vbCrLf & "配" & vbCrLf & vbCrLf & "目" & vbCrLf & vbCrLf & "的" & vbCrLf & vbCrLf & "株" & vbCrLf & vbCrLf & "式" & vbCrLf & vbCrLf & "等" & vbCrLf
        '
        'pnlOtherMeisai
        '
        Me.pnlOtherMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlOtherMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlOtherMeisai.Controls.Add(Me.dgdOtherMeisaiTotal)
        Me.pnlOtherMeisai.Controls.Add(Me.dgdOtherMeisai)
        Me.pnlOtherMeisai.Controls.Add(Me.lblOtherMeisai)
        Me.pnlOtherMeisai.Controls.Add(Me.JalnorexLine38)
        Me.pnlOtherMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlOtherMeisai.Location = New System.Drawing.Point(0, 1163)
        Me.pnlOtherMeisai.Name = "pnlOtherMeisai"
        Me.pnlOtherMeisai.Size = New System.Drawing.Size(821, 399)
        Me.pnlOtherMeisai.TabIndex = 2051
        '
        'dgdOtherMeisaiTotal
        '
        Me.dgdOtherMeisaiTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdOtherMeisaiTotal.ColumnFooters.Highlight = False
        Me.dgdOtherMeisaiTotal.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdOtherMeisaiTotal.ColumnHeaders.Highlight = False
        Me.dgdOtherMeisaiTotal.CustomToolTipInfo = SheetToolTip3
        Me.dgdOtherMeisaiTotal.Data = CType(ComponentResourceManager1.GetObject("dgdOtherMeisaiTotal.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdOtherMeisaiTotal.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdOtherMeisaiTotal.ExitOnArrows = True
        Me.dgdOtherMeisaiTotal.FreezeColumns = 1
        Me.dgdOtherMeisaiTotal.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdOtherMeisaiTotal.HighlightEditText = True
        Me.dgdOtherMeisaiTotal.KeepHighlighted = False
        Me.dgdOtherMeisaiTotal.Location = New System.Drawing.Point(33, 349)
        Me.dgdOtherMeisaiTotal.MaxMRows = 1
        Me.dgdOtherMeisaiTotal.Name = "dgdOtherMeisaiTotal"
        Me.dgdOtherMeisaiTotal.RowFooters.MaxMFooters = 1
        Me.dgdOtherMeisaiTotal.RowHeaders.MaxMHeaders = 1
        Me.dgdOtherMeisaiTotal.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdOtherMeisaiTotal.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdOtherMeisaiTotal.Size = New System.Drawing.Size(767, 47)
        Me.dgdOtherMeisaiTotal.TabIndex = 10
        Me.dgdOtherMeisaiTotal.TabStop = False
        Me.dgdOtherMeisaiTotal.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdOtherMeisaiTotal.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'dgdOtherMeisai
        '
        Me.dgdOtherMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdOtherMeisai.CustomToolTipInfo = SheetToolTip4
        Me.dgdOtherMeisai.Data = CType(ComponentResourceManager1.GetObject("dgdOtherMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdOtherMeisai.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdOtherMeisai.ExitOnArrows = True
        Me.dgdOtherMeisai.FreezeColumns = 1
        Me.dgdOtherMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdOtherMeisai.HighlightEditText = True
        Me.dgdOtherMeisai.KeepHighlighted = False
        Me.dgdOtherMeisai.Location = New System.Drawing.Point(33, 0)
        Me.dgdOtherMeisai.MaxMRows = 10
        Me.dgdOtherMeisai.Name = "dgdOtherMeisai"
        Me.dgdOtherMeisai.RowFooters.MaxMFooters = 10
        Me.dgdOtherMeisai.RowHeaders.MaxMHeaders = 10
        Me.dgdOtherMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdOtherMeisai.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdOtherMeisai.Size = New System.Drawing.Size(784, 350)
        Me.dgdOtherMeisai.TabIndex = 9
        Me.dgdOtherMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdOtherMeisai.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'lblOtherMeisai
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblOtherMeisai.Appearance = Appearance20
        Me.lblOtherMeisai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblOtherMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherMeisai.Location = New System.Drawing.Point(2, 0)
        Me.lblOtherMeisai.Name = "lblOtherMeisai"
        Me.lblOtherMeisai.Size = New System.Drawing.Size(30, 368)
        Me.lblOtherMeisai.TabIndex = 4
        Me.lblOtherMeisai.Text = "そ" & vbCrLf & vbCrLf & "の" & vbCrLf & vbCrLf & "他" & vbCrLf & vbCrLf & "株" & vbCrLf & vbCrLf & "式" & vbCrLf & vbCrLf & "等"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine38.Location = New System.Drawing.Point(32, 0)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(1, 405)
        Me.JalnorexLine38.TabIndex = 1944
        Me.JalnorexLine38.TabStop = False
        '
        'pnlKankeiMeisai
        '
        Me.pnlKankeiMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlKankeiMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlKankeiMeisai.Controls.Add(Me.dgdKankeiMeisaiTotal)
        Me.pnlKankeiMeisai.Controls.Add(Me.dgdKankeiMeisai)
        Me.pnlKankeiMeisai.Controls.Add(Me.JalnorexLine39)
        Me.pnlKankeiMeisai.Controls.Add(Me.lblKankeiMeisai)
        Me.pnlKankeiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlKankeiMeisai.Location = New System.Drawing.Point(0, 654)
        Me.pnlKankeiMeisai.Name = "pnlKankeiMeisai"
        Me.pnlKankeiMeisai.Size = New System.Drawing.Size(820, 510)
        Me.pnlKankeiMeisai.TabIndex = 2050
        '
        'dgdKankeiMeisaiTotal
        '
        Me.dgdKankeiMeisaiTotal.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKankeiMeisaiTotal.ColumnFooters.Highlight = False
        Me.dgdKankeiMeisaiTotal.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKankeiMeisaiTotal.ColumnHeaders.Highlight = False
        Me.dgdKankeiMeisaiTotal.CustomToolTipInfo = SheetToolTip5
        Me.dgdKankeiMeisaiTotal.Data = CType(ComponentResourceManager1.GetObject("dgdKankeiMeisaiTotal.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKankeiMeisaiTotal.EditType = CType(2, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdKankeiMeisaiTotal.ExitOnArrows = True
        Me.dgdKankeiMeisaiTotal.FreezeColumns = 1
        Me.dgdKankeiMeisaiTotal.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdKankeiMeisaiTotal.HighlightEditText = True
        Me.dgdKankeiMeisaiTotal.KeepHighlighted = False
        Me.dgdKankeiMeisaiTotal.Location = New System.Drawing.Point(33, 460)
        Me.dgdKankeiMeisaiTotal.MaxMRows = 1
        Me.dgdKankeiMeisaiTotal.Name = "dgdKankeiMeisaiTotal"
        Me.dgdKankeiMeisaiTotal.RowFooters.MaxMFooters = 1
        Me.dgdKankeiMeisaiTotal.RowHeaders.MaxMHeaders = 1
        Me.dgdKankeiMeisaiTotal.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdKankeiMeisaiTotal.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdKankeiMeisaiTotal.Size = New System.Drawing.Size(767, 47)
        Me.dgdKankeiMeisaiTotal.TabIndex = 8
        Me.dgdKankeiMeisaiTotal.TabStop = False
        Me.dgdKankeiMeisaiTotal.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdKankeiMeisaiTotal.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'dgdKankeiMeisai
        '
        Me.dgdKankeiMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdKankeiMeisai.ColumnFooters.Highlight = False
        Me.dgdKankeiMeisai.ColumnHeaders.AllowResize = CType(0, GrapeCity.Win.ElTabelle.DirectionMode)
        Me.dgdKankeiMeisai.ColumnHeaders.Highlight = False
        Me.dgdKankeiMeisai.CustomToolTipInfo = SheetToolTip6
        Me.dgdKankeiMeisai.Data = CType(ComponentResourceManager1.GetObject("dgdKankeiMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdKankeiMeisai.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdKankeiMeisai.ExitOnArrows = True
        Me.dgdKankeiMeisai.FreezeColumns = 1
        Me.dgdKankeiMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdKankeiMeisai.HighlightEditText = True
        Me.dgdKankeiMeisai.KeepHighlighted = False
        Me.dgdKankeiMeisai.Location = New System.Drawing.Point(33, 0)
        Me.dgdKankeiMeisai.MaxMRows = 10
        Me.dgdKankeiMeisai.Name = "dgdKankeiMeisai"
        Me.dgdKankeiMeisai.RowFooters.MaxMFooters = 10
        Me.dgdKankeiMeisai.RowHeaders.MaxMHeaders = 10
        Me.dgdKankeiMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKankeiMeisai.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdKankeiMeisai.Size = New System.Drawing.Size(784, 462)
        Me.dgdKankeiMeisai.TabIndex = 7
        Me.dgdKankeiMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdKankeiMeisai.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(32, -3)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 511)
        Me.JalnorexLine39.TabIndex = 1945
        Me.JalnorexLine39.TabStop = False
        '
        'lblKankeiMeisai
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKankeiMeisai.Appearance = Appearance21
        Me.lblKankeiMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKankeiMeisai.Location = New System.Drawing.Point(2, 11)
        Me.lblKankeiMeisai.Name = "lblKankeiMeisai"
        Me.lblKankeiMeisai.Size = New System.Drawing.Size(29, 464)
        Me.lblKankeiMeisai.TabIndex = 4
        Me.lblKankeiMeisai.Text = "関" & vbCrLf & vbCrLf & "連" & vbCrLf & vbCrLf & "法" & vbCrLf & vbCrLf & "人" & vbCrLf & vbCrLf & "株" & vbCrLf & vbCrLf & "式" & vbCrLf & vbCrLf & "等" & vbCrLf
        '
        'pnlRenketsuMeisai
        '
        Me.pnlRenketsuMeisai.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRenketsuMeisai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuMeisai)
        Me.pnlRenketsuMeisai.Controls.Add(Me.txtRenketsuHaitoTotal)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuHaitoTotal)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine108)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine107)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine106)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuNameNo)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuAddressNo)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuHaitoKeisanKikanNo)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuHaitoGakuNo)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuHaitoGaku)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine105)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuHaitoKeisanKikan)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine104)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuAddress)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine103)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine102)
        Me.pnlRenketsuMeisai.Controls.Add(Me.lblRenketsuName)
        Me.pnlRenketsuMeisai.Controls.Add(Me.dgdRenketsuMeisai)
        Me.pnlRenketsuMeisai.Controls.Add(Me.JalnorexLine40)
        Me.pnlRenketsuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlRenketsuMeisai.Location = New System.Drawing.Point(0, 170)
        Me.pnlRenketsuMeisai.Name = "pnlRenketsuMeisai"
        Me.pnlRenketsuMeisai.Size = New System.Drawing.Size(820, 485)
        Me.pnlRenketsuMeisai.TabIndex = 2049
        '
        'lblRenketsuMeisai
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblRenketsuMeisai.Appearance = Appearance22
        Me.lblRenketsuMeisai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRenketsuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuMeisai.Location = New System.Drawing.Point(2, 16)
        Me.lblRenketsuMeisai.Name = "lblRenketsuMeisai"
        Me.lblRenketsuMeisai.Size = New System.Drawing.Size(30, 448)
        Me.lblRenketsuMeisai.TabIndex = 1996
        Me.lblRenketsuMeisai.Text = "完" & vbCrLf & vbCrLf & "全" & vbCrLf & vbCrLf & "子" & vbCrLf & vbCrLf & "法" & vbCrLf & vbCrLf & "人" & vbCrLf & vbCrLf & "株" & vbCrLf & vbCrLf & "式" & vbCrLf & vbCrLf & "等"
        '
        'txtRenketsuHaitoTotal
        '
        Me.txtRenketsuHaitoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuHaitoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuHaitoTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtRenketsuHaitoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtRenketsuHaitoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRenketsuHaitoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtRenketsuHaitoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRenketsuHaitoTotal.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuHaitoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuHaitoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtRenketsuHaitoTotal.Location = New System.Drawing.Point(660, 456)
        Me.txtRenketsuHaitoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRenketsuHaitoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRenketsuHaitoTotal.Name = "txtRenketsuHaitoTotal"
        Me.txtRenketsuHaitoTotal.ReadOnly = True
        Me.txtRenketsuHaitoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtRenketsuHaitoTotal.Size = New System.Drawing.Size(136, 21)
        Me.txtRenketsuHaitoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuHaitoTotal.TabIndex = 6
        Me.txtRenketsuHaitoTotal.TabStop = False
        Me.txtRenketsuHaitoTotal.Value = Nothing
        '
        'lblRenketsuHaitoTotal
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblRenketsuHaitoTotal.Appearance = Appearance23
        Me.lblRenketsuHaitoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHaitoTotal.JustifyFull = True
        Me.lblRenketsuHaitoTotal.JustifyPaddingLeft = 5
        Me.lblRenketsuHaitoTotal.JustifyPaddingRight = 5
        Me.lblRenketsuHaitoTotal.Location = New System.Drawing.Point(272, 450)
        Me.lblRenketsuHaitoTotal.Name = "lblRenketsuHaitoTotal"
        Me.lblRenketsuHaitoTotal.Size = New System.Drawing.Size(72, 32)
        Me.lblRenketsuHaitoTotal.TabIndex = 1995
        Me.lblRenketsuHaitoTotal.Text = "計"
        '
        'JalnorexLine108
        '
        Me.JalnorexLine108.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine108.Location = New System.Drawing.Point(540, 447)
        Me.JalnorexLine108.Name = "JalnorexLine108"
        Me.JalnorexLine108.Size = New System.Drawing.Size(1, 37)
        Me.JalnorexLine108.TabIndex = 1994
        Me.JalnorexLine108.TabStop = False
        '
        'JalnorexLine107
        '
        Me.JalnorexLine107.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine107.Location = New System.Drawing.Point(799, 0)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(1, 488)
        Me.JalnorexLine107.TabIndex = 1992
        Me.JalnorexLine107.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine106.Location = New System.Drawing.Point(33, 24)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(767, 1)
        Me.JalnorexLine106.TabIndex = 1991
        Me.JalnorexLine106.TabStop = False
        '
        'lblRenketsuNameNo
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblRenketsuNameNo.Appearance = Appearance24
        Me.lblRenketsuNameNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuNameNo.Location = New System.Drawing.Point(42, 27)
        Me.lblRenketsuNameNo.Name = "lblRenketsuNameNo"
        Me.lblRenketsuNameNo.Size = New System.Drawing.Size(153, 19)
        Me.lblRenketsuNameNo.TabIndex = 1990
        Me.lblRenketsuNameNo.Text = "6"
        '
        'lblRenketsuAddressNo
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblRenketsuAddressNo.Appearance = Appearance25
        Me.lblRenketsuAddressNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuAddressNo.Location = New System.Drawing.Point(211, 27)
        Me.lblRenketsuAddressNo.Name = "lblRenketsuAddressNo"
        Me.lblRenketsuAddressNo.Size = New System.Drawing.Size(153, 19)
        Me.lblRenketsuAddressNo.TabIndex = 1990
        Me.lblRenketsuAddressNo.Text = "7"
        '
        'lblRenketsuHaitoKeisanKikanNo
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblRenketsuHaitoKeisanKikanNo.Appearance = Appearance26
        Me.lblRenketsuHaitoKeisanKikanNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHaitoKeisanKikanNo.Location = New System.Drawing.Point(379, 27)
        Me.lblRenketsuHaitoKeisanKikanNo.Name = "lblRenketsuHaitoKeisanKikanNo"
        Me.lblRenketsuHaitoKeisanKikanNo.Size = New System.Drawing.Size(153, 19)
        Me.lblRenketsuHaitoKeisanKikanNo.TabIndex = 1990
        Me.lblRenketsuHaitoKeisanKikanNo.Text = "8"
        '
        'lblRenketsuHaitoGakuNo
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblRenketsuHaitoGakuNo.Appearance = Appearance27
        Me.lblRenketsuHaitoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHaitoGakuNo.Location = New System.Drawing.Point(594, 27)
        Me.lblRenketsuHaitoGakuNo.Name = "lblRenketsuHaitoGakuNo"
        Me.lblRenketsuHaitoGakuNo.Size = New System.Drawing.Size(153, 19)
        Me.lblRenketsuHaitoGakuNo.TabIndex = 1990
        Me.lblRenketsuHaitoGakuNo.Text = "9"
        '
        'lblRenketsuHaitoGaku
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblRenketsuHaitoGaku.Appearance = Appearance28
        Me.lblRenketsuHaitoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHaitoGaku.JustifyFull = True
        Me.lblRenketsuHaitoGaku.JustifyPaddingLeft = 1
        Me.lblRenketsuHaitoGaku.JustifyPaddingRight = 1
        Me.lblRenketsuHaitoGaku.Location = New System.Drawing.Point(594, 3)
        Me.lblRenketsuHaitoGaku.Name = "lblRenketsuHaitoGaku"
        Me.lblRenketsuHaitoGaku.Size = New System.Drawing.Size(153, 20)
        Me.lblRenketsuHaitoGaku.TabIndex = 1989
        Me.lblRenketsuHaitoGaku.Text = "受取配当等の額"
        '
        'JalnorexLine105
        '
        Me.JalnorexLine105.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine105.Location = New System.Drawing.Point(540, 0)
        Me.JalnorexLine105.Name = "JalnorexLine105"
        Me.JalnorexLine105.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine105.TabIndex = 1988
        Me.JalnorexLine105.TabStop = False
        '
        'lblRenketsuHaitoKeisanKikan
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblRenketsuHaitoKeisanKikan.Appearance = Appearance29
        Me.lblRenketsuHaitoKeisanKikan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblRenketsuHaitoKeisanKikan.JustifyFull = True
        Me.lblRenketsuHaitoKeisanKikan.JustifyPaddingLeft = 1
        Me.lblRenketsuHaitoKeisanKikan.JustifyPaddingRight = 1
        Me.lblRenketsuHaitoKeisanKikan.Location = New System.Drawing.Point(375, 3)
        Me.lblRenketsuHaitoKeisanKikan.Name = "lblRenketsuHaitoKeisanKikan"
        Me.lblRenketsuHaitoKeisanKikan.Size = New System.Drawing.Size(163, 20)
        Me.lblRenketsuHaitoKeisanKikan.TabIndex = 1987
        Me.lblRenketsuHaitoKeisanKikan.Text = "受取配当等の額の計算期間"
        '
        'JalnorexLine104
        '
        Me.JalnorexLine104.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine104.Location = New System.Drawing.Point(370, 0)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine104.TabIndex = 1986
        Me.JalnorexLine104.TabStop = False
        '
        'lblRenketsuAddress
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblRenketsuAddress.Appearance = Appearance30
        Me.lblRenketsuAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuAddress.JustifyFull = True
        Me.lblRenketsuAddress.JustifyPaddingLeft = 5
        Me.lblRenketsuAddress.JustifyPaddingRight = 5
        Me.lblRenketsuAddress.Location = New System.Drawing.Point(215, 3)
        Me.lblRenketsuAddress.Name = "lblRenketsuAddress"
        Me.lblRenketsuAddress.Size = New System.Drawing.Size(144, 20)
        Me.lblRenketsuAddress.TabIndex = 1985
        Me.lblRenketsuAddress.Text = "本店の所在地"
        '
        'JalnorexLine103
        '
        Me.JalnorexLine103.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine103.Location = New System.Drawing.Point(32, 48)
        Me.JalnorexLine103.Name = "JalnorexLine103"
        Me.JalnorexLine103.Size = New System.Drawing.Size(792, 1)
        Me.JalnorexLine103.TabIndex = 1984
        Me.JalnorexLine103.TabStop = False
        '
        'JalnorexLine102
        '
        Me.JalnorexLine102.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine102.Location = New System.Drawing.Point(202, 0)
        Me.JalnorexLine102.Name = "JalnorexLine102"
        Me.JalnorexLine102.Size = New System.Drawing.Size(1, 49)
        Me.JalnorexLine102.TabIndex = 1983
        Me.JalnorexLine102.TabStop = False
        '
        'lblRenketsuName
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblRenketsuName.Appearance = Appearance31
        Me.lblRenketsuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuName.JustifyFull = True
        Me.lblRenketsuName.JustifyPaddingLeft = 5
        Me.lblRenketsuName.JustifyPaddingRight = 5
        Me.lblRenketsuName.Location = New System.Drawing.Point(54, 3)
        Me.lblRenketsuName.Name = "lblRenketsuName"
        Me.lblRenketsuName.Size = New System.Drawing.Size(129, 20)
        Me.lblRenketsuName.TabIndex = 1947
        Me.lblRenketsuName.Text = "法人名"
        '
        'dgdRenketsuMeisai
        '
        Me.dgdRenketsuMeisai.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdRenketsuMeisai.CustomToolTipInfo = SheetToolTip7
        Me.dgdRenketsuMeisai.Data = CType(ComponentResourceManager1.GetObject("dgdRenketsuMeisai.Data"), GrapeCity.Win.ElTabelle.TemplateData)
        Me.dgdRenketsuMeisai.EditType = CType(1, GrapeCity.Win.ElTabelle.EditType)
        Me.dgdRenketsuMeisai.ExitOnArrows = True
        Me.dgdRenketsuMeisai.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.SortHide
        Me.dgdRenketsuMeisai.HighlightEditText = True
        Me.dgdRenketsuMeisai.KeepHighlighted = False
        Me.dgdRenketsuMeisai.Location = New System.Drawing.Point(33, 48)
        Me.dgdRenketsuMeisai.MaxMRows = 10
        Me.dgdRenketsuMeisai.Name = "dgdRenketsuMeisai"
        Me.dgdRenketsuMeisai.RowFooters.MaxMFooters = 10
        Me.dgdRenketsuMeisai.RowHeaders.MaxMHeaders = 10
        Me.dgdRenketsuMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdRenketsuMeisai.SelectionType = CType(0, GrapeCity.Win.ElTabelle.SelectionType)
        Me.dgdRenketsuMeisai.Size = New System.Drawing.Size(784, 401)
        Me.dgdRenketsuMeisai.TabIndex = 5
        Me.dgdRenketsuMeisai.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.dgdRenketsuMeisai.VScrollUnit = CType(1, GrapeCity.Win.ElTabelle.VScrollUnit)
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine40.Location = New System.Drawing.Point(32, 0)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(1, 504)
        Me.JalnorexLine40.TabIndex = 1945
        Me.JalnorexLine40.TabStop = False
        '
        'lblHaitouGakuMeisai
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblHaitouGakuMeisai.Appearance = Appearance32
        Me.lblHaitouGakuMeisai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHaitouGakuMeisai.JustifyFull = True
        Me.lblHaitouGakuMeisai.JustifyPaddingLeft = 1
        Me.lblHaitouGakuMeisai.JustifyPaddingRight = 1
        Me.lblHaitouGakuMeisai.Location = New System.Drawing.Point(55, 149)
        Me.lblHaitouGakuMeisai.Name = "lblHaitouGakuMeisai"
        Me.lblHaitouGakuMeisai.Size = New System.Drawing.Size(712, 20)
        Me.lblHaitouGakuMeisai.TabIndex = 2048
        Me.lblHaitouGakuMeisai.Text = "受取配当等の額の明細"
        '
        'lblEkikinFusannyuGaku3
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblEkikinFusannyuGaku3.Appearance = Appearance33
        Me.lblEkikinFusannyuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinFusannyuGaku3.JustifyFull = True
        Me.lblEkikinFusannyuGaku3.Location = New System.Drawing.Point(413, 112)
        Me.lblEkikinFusannyuGaku3.Name = "lblEkikinFusannyuGaku3"
        Me.lblEkikinFusannyuGaku3.Size = New System.Drawing.Size(141, 15)
        Me.lblEkikinFusannyuGaku3.TabIndex = 2047
        Me.lblEkikinFusannyuGaku3.Text = "×(20%又は40%)"
        '
        'lblHishihaiHaitoGaku1
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblHishihaiHaitoGaku1.Appearance = Appearance34
        Me.lblHishihaiHaitoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHishihaiHaitoGaku1.JustifyFull = True
        Me.lblHishihaiHaitoGaku1.JustifyPaddingLeft = 1
        Me.lblHishihaiHaitoGaku1.JustifyPaddingRight = 1
        Me.lblHishihaiHaitoGaku1.Location = New System.Drawing.Point(414, 10)
        Me.lblHishihaiHaitoGaku1.Name = "lblHishihaiHaitoGaku1"
        Me.lblHishihaiHaitoGaku1.Size = New System.Drawing.Size(243, 16)
        Me.lblHishihaiHaitoGaku1.TabIndex = 2045
        Me.lblHishihaiHaitoGaku1.Text = "非支配目的株式等に係る受取配当等の額"
        '
        'lblHishihaiHaitoGaku2
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblHishihaiHaitoGaku2.Appearance = Appearance35
        Me.lblHishihaiHaitoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHishihaiHaitoGaku2.Location = New System.Drawing.Point(414, 32)
        Me.lblHishihaiHaitoGaku2.Name = "lblHishihaiHaitoGaku2"
        Me.lblHishihaiHaitoGaku2.Size = New System.Drawing.Size(243, 16)
        Me.lblHishihaiHaitoGaku2.TabIndex = 2041
        Me.lblHishihaiHaitoGaku2.Text = "(33の計)"
        '
        'txtHishihaiHaitoGaku
        '
        Me.txtHishihaiHaitoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHishihaiHaitoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHishihaiHaitoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtHishihaiHaitoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHishihaiHaitoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHishihaiHaitoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHishihaiHaitoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHishihaiHaitoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHishihaiHaitoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHishihaiHaitoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHishihaiHaitoGaku.Location = New System.Drawing.Point(681, 20)
        Me.txtHishihaiHaitoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHishihaiHaitoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHishihaiHaitoGaku.Name = "txtHishihaiHaitoGaku"
        Me.txtHishihaiHaitoGaku.ReadOnly = True
        Me.txtHishihaiHaitoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHishihaiHaitoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHishihaiHaitoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtHishihaiHaitoGaku.TabIndex = 3
        Me.txtHishihaiHaitoGaku.TabStop = False
        Me.txtHishihaiHaitoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtHishihaiHaitoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtHishihaiHaitoGaku.Value = Nothing
        '
        'txtEkikinFusannyuGaku
        '
        Me.txtEkikinFusannyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtEkikinFusannyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEkikinFusannyuGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtEkikinFusannyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikinFusannyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEkikinFusannyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEkikinFusannyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEkikinFusannyuGaku.Location = New System.Drawing.Point(681, 90)
        Me.txtEkikinFusannyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEkikinFusannyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEkikinFusannyuGaku.Name = "txtEkikinFusannyuGaku"
        Me.txtEkikinFusannyuGaku.ReadOnly = True
        Me.txtEkikinFusannyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtEkikinFusannyuGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtEkikinFusannyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtEkikinFusannyuGaku.TabIndex = 4
        Me.txtEkikinFusannyuGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtEkikinFusannyuGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtEkikinFusannyuGaku.Value = Nothing
        '
        'lblKogaishaHaitoGaku1
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblKogaishaHaitoGaku1.Appearance = Appearance36
        Me.lblKogaishaHaitoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKogaishaHaitoGaku1.JustifyFull = True
        Me.lblKogaishaHaitoGaku1.JustifyPaddingLeft = 1
        Me.lblKogaishaHaitoGaku1.JustifyPaddingRight = 1
        Me.lblKogaishaHaitoGaku1.Location = New System.Drawing.Point(2, 10)
        Me.lblKogaishaHaitoGaku1.Name = "lblKogaishaHaitoGaku1"
        Me.lblKogaishaHaitoGaku1.Size = New System.Drawing.Size(248, 15)
        Me.lblKogaishaHaitoGaku1.TabIndex = 2022
        Me.lblKogaishaHaitoGaku1.Text = "完全子法人株式等に係る受取配当等の額"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine78.Location = New System.Drawing.Point(408, 52)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine78.TabIndex = 1965
        Me.JalnorexLine78.TabStop = False
        '
        'JalnorexLine72
        '
        Me.JalnorexLine72.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine72.Location = New System.Drawing.Point(412, 146)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(407, 1)
        Me.JalnorexLine72.TabIndex = 1959
        Me.JalnorexLine72.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine20.Location = New System.Drawing.Point(659, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine20.TabIndex = 1929
        Me.JalnorexLine20.TabStop = False
        '
        'lblOtherHaitoGaku2
        '
        Appearance37.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblOtherHaitoGaku2.Appearance = Appearance37
        Me.lblOtherHaitoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHaitoGaku2.Location = New System.Drawing.Point(2, 126)
        Me.lblOtherHaitoGaku2.Name = "lblOtherHaitoGaku2"
        Me.lblOtherHaitoGaku2.Size = New System.Drawing.Size(247, 16)
        Me.lblOtherHaitoGaku2.TabIndex = 64
        Me.lblOtherHaitoGaku2.Text = "(26の計)"
        '
        'lblOtherHaitoGaku1
        '
        Appearance38.ForeColorDisabled = System.Drawing.SystemColors.GrayText
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblOtherHaitoGaku1.Appearance = Appearance38
        Me.lblOtherHaitoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHaitoGaku1.JustifyFull = True
        Me.lblOtherHaitoGaku1.JustifyPaddingLeft = 1
        Me.lblOtherHaitoGaku1.JustifyPaddingRight = 1
        Me.lblOtherHaitoGaku1.Location = New System.Drawing.Point(2, 104)
        Me.lblOtherHaitoGaku1.Name = "lblOtherHaitoGaku1"
        Me.lblOtherHaitoGaku1.Size = New System.Drawing.Size(248, 15)
        Me.lblOtherHaitoGaku1.TabIndex = 63
        Me.lblOtherHaitoGaku1.Text = "その他株式等に係る受取配当等の額"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(820, 2)
        Me.JalnorexLine1.TabIndex = 172
        Me.JalnorexLine1.TabStop = False
        '
        'lblEkikinFusannyuGaku2
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblEkikinFusannyuGaku2.Appearance = Appearance39
        Me.lblEkikinFusannyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinFusannyuGaku2.JustifyFull = True
        Me.lblEkikinFusannyuGaku2.Location = New System.Drawing.Point(413, 93)
        Me.lblEkikinFusannyuGaku2.Name = "lblEkikinFusannyuGaku2"
        Me.lblEkikinFusannyuGaku2.Size = New System.Drawing.Size(245, 15)
        Me.lblEkikinFusannyuGaku2.TabIndex = 79
        Me.lblEkikinFusannyuGaku2.Text = "(1)+((2)-(20の計))+(3)×50%+(4)"
        '
        'lblEkikinFusannyuGaku1
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblEkikinFusannyuGaku1.Appearance = Appearance40
        Me.lblEkikinFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinFusannyuGaku1.JustifyFull = True
        Me.lblEkikinFusannyuGaku1.JustifyPaddingLeft = 1
        Me.lblEkikinFusannyuGaku1.JustifyPaddingRight = 1
        Me.lblEkikinFusannyuGaku1.Location = New System.Drawing.Point(414, 70)
        Me.lblEkikinFusannyuGaku1.Name = "lblEkikinFusannyuGaku1"
        Me.lblEkikinFusannyuGaku1.Size = New System.Drawing.Size(245, 23)
        Me.lblEkikinFusannyuGaku1.TabIndex = 78
        Me.lblEkikinFusannyuGaku1.Text = "受取配当等の益金不算入額"
        '
        'lblKogaishaHaitoGaku2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKogaishaHaitoGaku2.Appearance = Appearance41
        Me.lblKogaishaHaitoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKogaishaHaitoGaku2.Location = New System.Drawing.Point(1, 32)
        Me.lblKogaishaHaitoGaku2.Name = "lblKogaishaHaitoGaku2"
        Me.lblKogaishaHaitoGaku2.Size = New System.Drawing.Size(247, 16)
        Me.lblKogaishaHaitoGaku2.TabIndex = 77
        Me.lblKogaishaHaitoGaku2.Text = "(9の計)"
        '
        'txtKogaishaHaitoGaku
        '
        Me.txtKogaishaHaitoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKogaishaHaitoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKogaishaHaitoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKogaishaHaitoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKogaishaHaitoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKogaishaHaitoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKogaishaHaitoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKogaishaHaitoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKogaishaHaitoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKogaishaHaitoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKogaishaHaitoGaku.Location = New System.Drawing.Point(273, 20)
        Me.txtKogaishaHaitoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKogaishaHaitoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKogaishaHaitoGaku.Name = "txtKogaishaHaitoGaku"
        Me.txtKogaishaHaitoGaku.ReadOnly = True
        Me.txtKogaishaHaitoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKogaishaHaitoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKogaishaHaitoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKogaishaHaitoGaku.TabIndex = 0
        Me.txtKogaishaHaitoGaku.TabStop = False
        Me.txtKogaishaHaitoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKogaishaHaitoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKogaishaHaitoGaku.Value = Nothing
        '
        'txtOtherHaitoGaku
        '
        Me.txtOtherHaitoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherHaitoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherHaitoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOtherHaitoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherHaitoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherHaitoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOtherHaitoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherHaitoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHaitoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherHaitoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherHaitoGaku.Location = New System.Drawing.Point(273, 114)
        Me.txtOtherHaitoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherHaitoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherHaitoGaku.Name = "txtOtherHaitoGaku"
        Me.txtOtherHaitoGaku.ReadOnly = True
        Me.txtOtherHaitoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherHaitoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtOtherHaitoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHaitoGaku.TabIndex = 2
        Me.txtOtherHaitoGaku.TabStop = False
        Me.txtOtherHaitoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtOtherHaitoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOtherHaitoGaku.Value = Nothing
        '
        'lblEn2
        '
        Appearance42.TextHAlignAsString = "Center"
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance42
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(801, 6)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(18, 15)
        Me.lblEn2.TabIndex = 566
        Me.lblEn2.Text = "円"
        '
        'lblEkikinFusannyuGakuNo
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblEkikinFusannyuGakuNo.Appearance = Appearance43
        Me.lblEkikinFusannyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEkikinFusannyuGakuNo.Location = New System.Drawing.Point(661, 78)
        Me.lblEkikinFusannyuGakuNo.Name = "lblEkikinFusannyuGakuNo"
        Me.lblEkikinFusannyuGakuNo.Size = New System.Drawing.Size(18, 46)
        Me.lblEkikinFusannyuGakuNo.TabIndex = 128
        Me.lblEkikinFusannyuGakuNo.Text = "5"
        '
        'lblHishihaiHaitoGakuNo
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblHishihaiHaitoGakuNo.Appearance = Appearance44
        Me.lblHishihaiHaitoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHishihaiHaitoGakuNo.Location = New System.Drawing.Point(661, 6)
        Me.lblHishihaiHaitoGakuNo.Name = "lblHishihaiHaitoGakuNo"
        Me.lblHishihaiHaitoGakuNo.Size = New System.Drawing.Size(18, 46)
        Me.lblHishihaiHaitoGakuNo.TabIndex = 126
        Me.lblHishihaiHaitoGakuNo.Text = "4"
        '
        'lblOtherHaitoGakuNo
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblOtherHaitoGakuNo.Appearance = Appearance45
        Me.lblOtherHaitoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHaitoGakuNo.Location = New System.Drawing.Point(253, 100)
        Me.lblOtherHaitoGakuNo.Name = "lblOtherHaitoGakuNo"
        Me.lblOtherHaitoGakuNo.Size = New System.Drawing.Size(18, 46)
        Me.lblOtherHaitoGakuNo.TabIndex = 125
        Me.lblOtherHaitoGakuNo.Text = "3"
        '
        'txtKanrenHojinHaitoGaku
        '
        Me.txtKanrenHojinHaitoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanrenHojinHaitoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanrenHojinHaitoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKanrenHojinHaitoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanrenHojinHaitoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanrenHojinHaitoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKanrenHojinHaitoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanrenHojinHaitoGaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenHojinHaitoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanrenHojinHaitoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanrenHojinHaitoGaku.Location = New System.Drawing.Point(273, 66)
        Me.txtKanrenHojinHaitoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanrenHojinHaitoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanrenHojinHaitoGaku.Name = "txtKanrenHojinHaitoGaku"
        Me.txtKanrenHojinHaitoGaku.ReadOnly = True
        Me.txtKanrenHojinHaitoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKanrenHojinHaitoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKanrenHojinHaitoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenHojinHaitoGaku.TabIndex = 1
        Me.txtKanrenHojinHaitoGaku.TabStop = False
        Me.txtKanrenHojinHaitoGaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKanrenHojinHaitoGaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtKanrenHojinHaitoGaku.Value = Nothing
        '
        'lblKanrenHojinHaitoGakuNo
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKanrenHojinHaitoGakuNo.Appearance = Appearance46
        Me.lblKanrenHojinHaitoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenHojinHaitoGakuNo.Location = New System.Drawing.Point(253, 53)
        Me.lblKanrenHojinHaitoGakuNo.Name = "lblKanrenHojinHaitoGakuNo"
        Me.lblKanrenHojinHaitoGakuNo.Size = New System.Drawing.Size(18, 46)
        Me.lblKanrenHojinHaitoGakuNo.TabIndex = 124
        Me.lblKanrenHojinHaitoGakuNo.Text = "2"
        '
        'lblKanrenHojinHaitoGaku1
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKanrenHojinHaitoGaku1.Appearance = Appearance47
        Me.lblKanrenHojinHaitoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenHojinHaitoGaku1.JustifyFull = True
        Me.lblKanrenHojinHaitoGaku1.JustifyPaddingLeft = 1
        Me.lblKanrenHojinHaitoGaku1.JustifyPaddingRight = 1
        Me.lblKanrenHojinHaitoGaku1.Location = New System.Drawing.Point(2, 57)
        Me.lblKanrenHojinHaitoGaku1.Name = "lblKanrenHojinHaitoGaku1"
        Me.lblKanrenHojinHaitoGaku1.Size = New System.Drawing.Size(248, 15)
        Me.lblKanrenHojinHaitoGaku1.TabIndex = 45
        Me.lblKanrenHojinHaitoGaku1.Text = "関連法人株式等に係る受取配当等の額"
        '
        'lblEn1
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance48
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(392, 6)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(18, 15)
        Me.lblEn1.TabIndex = 205
        Me.lblEn1.Text = "円"
        '
        'lblKogaishaHaitoGakuNo
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblKogaishaHaitoGakuNo.Appearance = Appearance49
        Me.lblKogaishaHaitoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKogaishaHaitoGakuNo.Location = New System.Drawing.Point(253, 6)
        Me.lblKogaishaHaitoGakuNo.Name = "lblKogaishaHaitoGakuNo"
        Me.lblKogaishaHaitoGakuNo.Size = New System.Drawing.Size(18, 46)
        Me.lblKogaishaHaitoGakuNo.TabIndex = 123
        Me.lblKogaishaHaitoGakuNo.Text = "1"
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine4.Location = New System.Drawing.Point(0, 52)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(411, 1)
        Me.JalnorexLine4.TabIndex = 1921
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(0, 99)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine17.TabIndex = 1926
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 146)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(412, 1)
        Me.JalnorexLine21.TabIndex = 1931
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(679, 1)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine22.TabIndex = 1930
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine16.Location = New System.Drawing.Point(271, 1)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine16.TabIndex = 1925
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(251, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine7.TabIndex = 1924
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(411, 1)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 145)
        Me.JalnorexLine6.TabIndex = 1923
        Me.JalnorexLine6.TabStop = False
        '
        'lblKanrenHojinHaitoGaku2
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblKanrenHojinHaitoGaku2.Appearance = Appearance50
        Me.lblKanrenHojinHaitoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenHojinHaitoGaku2.Location = New System.Drawing.Point(1, 79)
        Me.lblKanrenHojinHaitoGaku2.Name = "lblKanrenHojinHaitoGaku2"
        Me.lblKanrenHojinHaitoGaku2.Size = New System.Drawing.Size(247, 16)
        Me.lblKanrenHojinHaitoGaku2.TabIndex = 46
        Me.lblKanrenHojinHaitoGaku2.Text = "(16の計)"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance51.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance51
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 111
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 0
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'btnHtsB06x01Inyo
        '
        Me.btnHtsB06x01Inyo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnHtsB06x01Inyo.ExecuteEnterClick = False
        Me.btnHtsB06x01Inyo.Location = New System.Drawing.Point(545, 3)
        Me.btnHtsB06x01Inyo.MoveShiftEnter = True
        Me.btnHtsB06x01Inyo.Name = "btnHtsB06x01Inyo"
        Me.btnHtsB06x01Inyo.Size = New System.Drawing.Size(162, 28)
        Me.btnHtsB06x01Inyo.TabIndex = 112
        Me.btnHtsB06x01Inyo.TabStop = False
        Me.btnHtsB06x01Inyo.Text = "別表六(一)引用(SF9)"
        Me.btnHtsB06x01Inyo.UseHotTracking = Infragistics.Win.DefaultableBoolean.True
        '
        'DividendDetailForm
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.btnHtsB06x01Inyo)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.pnlHtsHojinUketoriHaitoEkiFusannyu)
        Me.Controls.Add(Me.lblTitle)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsB08x01"
        Me.ReportClassName = New String() {"HtsB08x01Edit"}
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.pnlHtsHojinUketoriHaitoEkiFusannyu, 0)
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.btnHtsB06x01Inyo, 0)
        Me.pnlHtsHojinUketoriHaitoEkiFusannyu.ResumeLayout(False)
        Me.pnlRishiGakuCalcMeisai.ResumeLayout(False)
        CType(Me.txtRishiKojoGakuCalcKbn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokiShiharaiRishiGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShiharaiRishiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChokaSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFusaiSonkinSannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHishihaiMeisai.ResumeLayout(False)
        CType(Me.dgdHishihaiMeisaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdHishihaiMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlOtherMeisai.ResumeLayout(False)
        CType(Me.dgdOtherMeisaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdOtherMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKankeiMeisai.ResumeLayout(False)
        CType(Me.dgdKankeiMeisaiTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdKankeiMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlRenketsuMeisai.ResumeLayout(False)
        CType(Me.txtRenketsuHaitoTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgdRenketsuMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHishihaiHaitoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEkikinFusannyuGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKogaishaHaitoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOtherHaitoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKanrenHojinHaitoGaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
