Partial Public Class frmHtsB02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.lblDouzokuHanteiMeisaisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlHtsB02 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtJoi3JuniGiketsusu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKimatsuKabushikiSuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKimatsuKabushikiSuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKimatuGiketsuSosuUchi = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokuteiDozokuKaishaHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDozokuKaishaHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt21ShainGokeiNinzu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShain3ninIkaGokeiNinzu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJoi1JuniGiketsusu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txtKimatuGiketsuSosu2 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTokuteiDozokuKaishaHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuKaishaHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokuteiDozokuShainHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.linTokuteiDozokuShainHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiDozokuShainHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuShainHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuShainHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl21ShainGokeiNinzu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lbl21ShainGokeiNinzu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtTokuteiDozokuGiketsukenHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTani5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linTokuteiDozokuGiketsukenHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTokuteiDozokuGiketsukenHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuGiketsukenHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuGiketsukenHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi1JuniGiketsusu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuKaishaHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuKaishaHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDozokuShainHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTani3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDozokuShainHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuShainHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuShainHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShain3ninIkaGokeiNinzu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShain3ninIkaGokeiNinzu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKimatuShainSosu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKimatuShainSosu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtDozokuGiketsukenHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblTani2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDozokuGiketsukenHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuGiketsukenHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuGiketsukenHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi3JuniGiketsusu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi3JuniGiketsusu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKimatuGiketsuSosu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKimatuGiketsuSosu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuKaishaHantei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuKaishaHantei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber9 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber8 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber7 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.dgdKabushikimMeisai = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtKabushikimMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtHanteiResult = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.cboKimatsuKabushikiTani = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.txtJoi1JuniKabusikisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTokuteiDozokuKabushikiHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtDozokuKabushikiHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJoi3JuniKabusikisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJoi1JuniKabusikisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtJoi3JuniKabusikisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linTokuteiDozokuHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.linDozokuKabushikiHanteiRate = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHanteiKijunMeisai = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTani4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTani1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtKimatsuKabushikiSu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNumber6 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber5 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber4 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblHanteiResult = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuKabushikiHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuKabushikiHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTokuteiDozokuKabushikiHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi1JuniKabusikisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNumber3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblDozokuKabushikiHanteiRate3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuKabushikiHanteiRate2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblDozokuKabushikiHanteiRate1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblJoi3JuniKabusikisu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKimatsuKabushikiSu1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKimatsuKabushikiSu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi3JuniKabusikisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJoi1JuniKabusikisu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber17 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber10 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber16 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber15 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber14 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumbe13 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber12 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber11 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNumber18 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.guiTsudukigara = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        Me.pnlHtsB02.SuspendLayout()
        CType(Me.txtJoi3JuniGiketsusu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuKabushikiSuUchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiDozokuKaishaHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDozokuKaishaHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt21ShainGokeiNinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShain3ninIkaGokeiNinzu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJoi1JuniGiketsusu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatuGiketsuSosu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiDozokuShainHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiDozokuGiketsukenHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDozokuShainHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatuShainSosu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDozokuGiketsukenHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatuGiketsuSosu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdKabushikimMeisai.SuspendLayout()
        CType(Me.shtKabushikimMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHanteiResult, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboKimatsuKabushikiTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJoi1JuniKabusikisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokuteiDozokuKabushikiHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDozokuKabushikiHanteiRate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJoi3JuniKabusikisu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJoi1JuniKabusikisu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJoi3JuniKabusikisu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKimatsuKabushikiSu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 1
        '
        'lblDouzokuHanteiMeisaisho
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblDouzokuHanteiMeisaisho.Appearance = Appearance1
        Me.lblDouzokuHanteiMeisaisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblDouzokuHanteiMeisaisho.Location = New System.Drawing.Point(8, 8)
        Me.lblDouzokuHanteiMeisaisho.Name = "lblDouzokuHanteiMeisaisho"
        Me.lblDouzokuHanteiMeisaisho.Size = New System.Drawing.Size(360, 17)
        Me.lblDouzokuHanteiMeisaisho.TabIndex = 0
        Me.lblDouzokuHanteiMeisaisho.Text = "別表二　同族会社等の判定に関する明細書"
        '
        'pnlHtsB02
        '
        Me.pnlHtsB02.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
        Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsB02.AutoScroll = True
        Me.pnlHtsB02.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsB02.Controls.Add(Me.txtJoi3JuniGiketsusu)
        Me.pnlHtsB02.Controls.Add(Me.txtKimatsuKabushikiSuUchi)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatsuKabushikiSuUchi)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatuGiketsuSosuUchi)
        Me.pnlHtsB02.Controls.Add(Me.txtTokuteiDozokuKaishaHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.txtDozokuKaishaHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.txt21ShainGokeiNinzu)
        Me.pnlHtsB02.Controls.Add(Me.txtShain3ninIkaGokeiNinzu)
        Me.pnlHtsB02.Controls.Add(Me.txtJoi1JuniGiketsusu)
        Me.pnlHtsB02.Controls.Add(Me.txtKimatuGiketsuSosu2)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKaishaHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKaishaHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.txtTokuteiDozokuShainHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.linTokuteiDozokuShainHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuShainHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuShainHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuShainHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.lbl21ShainGokeiNinzu2)
        Me.pnlHtsB02.Controls.Add(Me.lbl21ShainGokeiNinzu1)
        Me.pnlHtsB02.Controls.Add(Me.txtTokuteiDozokuGiketsukenHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.lblTani5)
        Me.pnlHtsB02.Controls.Add(Me.linTokuteiDozokuGiketsukenHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuGiketsukenHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuGiketsukenHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuGiketsukenHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi1JuniGiketsusu)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKaishaHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKaishaHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.txtDozokuShainHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.lblTani3)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuShainHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuShainHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuShainHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.lblShain3ninIkaGokeiNinzu2)
        Me.pnlHtsB02.Controls.Add(Me.lblShain3ninIkaGokeiNinzu1)
        Me.pnlHtsB02.Controls.Add(Me.txtKimatuShainSosu)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatuShainSosu)
        Me.pnlHtsB02.Controls.Add(Me.txtDozokuGiketsukenHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.lblTani2)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuGiketsukenHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuGiketsukenHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuGiketsukenHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi3JuniGiketsusu2)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi3JuniGiketsusu1)
        Me.pnlHtsB02.Controls.Add(Me.txtKimatuGiketsuSosu1)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatuGiketsuSosu)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKaishaHantei)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKaishaHantei)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber9)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber8)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber7)
        Me.pnlHtsB02.Controls.Add(Me.dgdKabushikimMeisai)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine21)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine20)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine19)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine18)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine17)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine16)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine15)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsB02.Controls.Add(Me.txtHanteiResult)
        Me.pnlHtsB02.Controls.Add(Me.cboKimatsuKabushikiTani)
        Me.pnlHtsB02.Controls.Add(Me.txtJoi1JuniKabusikisu1)
        Me.pnlHtsB02.Controls.Add(Me.txtTokuteiDozokuKabushikiHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.txtDozokuKabushikiHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.txtJoi3JuniKabusikisu1)
        Me.pnlHtsB02.Controls.Add(Me.txtJoi1JuniKabusikisu2)
        Me.pnlHtsB02.Controls.Add(Me.txtJoi3JuniKabusikisu2)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsB02.Controls.Add(Me.linTokuteiDozokuHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.linDozokuKabushikiHanteiRate)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsB02.Controls.Add(Me.lblHanteiKijunMeisai)
        Me.pnlHtsB02.Controls.Add(Me.lblTani4)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsB02.Controls.Add(Me.lblTani1)
        Me.pnlHtsB02.Controls.Add(Me.txtKimatsuKabushikiSu)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber6)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber5)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber4)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsB02.Controls.Add(Me.lblHanteiResult)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKabushikiHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKabushikiHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblTokuteiDozokuKabushikiHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi1JuniKabusikisu1)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber3)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber2)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber1)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKabushikiHanteiRate3)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKabushikiHanteiRate2)
        Me.pnlHtsB02.Controls.Add(Me.lblDozokuKabushikiHanteiRate1)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi3JuniKabusikisu1)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatsuKabushikiSu1)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsB02.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsB02.Controls.Add(Me.lblKimatsuKabushikiSu2)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi3JuniKabusikisu2)
        Me.pnlHtsB02.Controls.Add(Me.lblJoi1JuniKabusikisu2)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber17)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber10)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber16)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber15)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber14)
        Me.pnlHtsB02.Controls.Add(Me.lblNumbe13)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber12)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber11)
        Me.pnlHtsB02.Controls.Add(Me.lblNumber18)
        Me.pnlHtsB02.Location = New System.Drawing.Point(4, 32)
        Me.pnlHtsB02.Name = "pnlHtsB02"
        Me.pnlHtsB02.Size = New System.Drawing.Size(821, 472)
        Me.pnlHtsB02.TabIndex = 0
        '
        'txtJoi3JuniGiketsusu
        '
        Me.txtJoi3JuniGiketsusu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJoi3JuniGiketsusu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJoi3JuniGiketsusu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtJoi3JuniGiketsusu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtJoi3JuniGiketsusu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi3JuniGiketsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJoi3JuniGiketsusu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtJoi3JuniGiketsusu.Location = New System.Drawing.Point(238, 168)
        Me.txtJoi3JuniGiketsusu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtJoi3JuniGiketsusu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtJoi3JuniGiketsusu.Name = "txtJoi3JuniGiketsusu"
        Me.txtJoi3JuniGiketsusu.ReadOnly = True
        Me.txtJoi3JuniGiketsusu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtJoi3JuniGiketsusu.Size = New System.Drawing.Size(127, 24)
        Me.txtJoi3JuniGiketsusu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtJoi3JuniGiketsusu.TabIndex = 5
        Me.txtJoi3JuniGiketsusu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtJoi3JuniGiketsusu.Value = Nothing
        '
        'txtKimatsuKabushikiSuUchi
        '
        Me.txtKimatsuKabushikiSuUchi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKimatsuKabushikiSuUchi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtKimatsuKabushikiSuUchi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuKabushikiSuUchi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuKabushikiSuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKimatsuKabushikiSuUchi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKimatsuKabushikiSuUchi.Location = New System.Drawing.Point(238, 3)
        Me.txtKimatsuKabushikiSuUchi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKimatsuKabushikiSuUchi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKimatsuKabushikiSuUchi.Name = "txtKimatsuKabushikiSuUchi"
        Me.txtKimatsuKabushikiSuUchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtKimatsuKabushikiSuUchi.Size = New System.Drawing.Size(127, 17)
        Me.txtKimatsuKabushikiSuUchi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKimatsuKabushikiSuUchi.TabIndex = 0
        Me.txtKimatsuKabushikiSuUchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtKimatsuKabushikiSuUchi.Value = Nothing
        '
        'lblKimatsuKabushikiSuUchi
        '
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblKimatsuKabushikiSuUchi.Appearance = Appearance57
        Me.lblKimatsuKabushikiSuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatsuKabushikiSuUchi.Location = New System.Drawing.Point(219, 4)
        Me.lblKimatsuKabushikiSuUchi.Name = "lblKimatsuKabushikiSuUchi"
        Me.lblKimatsuKabushikiSuUchi.Size = New System.Drawing.Size(17, 16)
        Me.lblKimatsuKabushikiSuUchi.TabIndex = 1055
        Me.lblKimatsuKabushikiSuUchi.Text = "内"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dash
        Me.JalnorexLine33.LineWidth = 2
        Me.JalnorexLine33.Location = New System.Drawing.Point(0, 760)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(803, 2)
        Me.JalnorexLine33.TabIndex = 1054
        Me.JalnorexLine33.TabStop = False
        '
        'lblKimatuGiketsuSosuUchi
        '
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblKimatuGiketsuSosuUchi.Appearance = Appearance55
        Me.lblKimatuGiketsuSosuUchi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKimatuGiketsuSosuUchi.Location = New System.Drawing.Point(219, 124)
        Me.lblKimatuGiketsuSosuUchi.Name = "lblKimatuGiketsuSosuUchi"
        Me.lblKimatuGiketsuSosuUchi.Size = New System.Drawing.Size(17, 16)
        Me.lblKimatuGiketsuSosuUchi.TabIndex = 1053
        Me.lblKimatuGiketsuSosuUchi.Text = "内"
        '
        'txtTokuteiDozokuKaishaHanteiRate
        '
        Me.txtTokuteiDozokuKaishaHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuKaishaHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokuteiDozokuKaishaHanteiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokuteiDozokuKaishaHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokuteiDozokuKaishaHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuKaishaHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuKaishaHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokuteiDozokuKaishaHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtTokuteiDozokuKaishaHanteiRate.Location = New System.Drawing.Point(716, 313)
        Me.txtTokuteiDozokuKaishaHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtTokuteiDozokuKaishaHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtTokuteiDozokuKaishaHanteiRate.Name = "txtTokuteiDozokuKaishaHanteiRate"
        Me.txtTokuteiDozokuKaishaHanteiRate.ReadOnly = True
        Me.txtTokuteiDozokuKaishaHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtTokuteiDozokuKaishaHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtTokuteiDozokuKaishaHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtTokuteiDozokuKaishaHanteiRate.TabIndex = 0
        Me.txtTokuteiDozokuKaishaHanteiRate.TabStop = False
        Me.txtTokuteiDozokuKaishaHanteiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtTokuteiDozokuKaishaHanteiRate.Value = Nothing
        '
        'txtDozokuKaishaHanteiRate
        '
        Me.txtDozokuKaishaHanteiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuKaishaHanteiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDozokuKaishaHanteiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtDozokuKaishaHanteiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDozokuKaishaHanteiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuKaishaHanteiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuKaishaHanteiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDozokuKaishaHanteiRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.0", "", "", "-", "", "", "")
        Me.txtDozokuKaishaHanteiRate.Location = New System.Drawing.Point(310, 368)
        Me.txtDozokuKaishaHanteiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 65536})
        Me.txtDozokuKaishaHanteiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147418112})
        Me.txtDozokuKaishaHanteiRate.Name = "txtDozokuKaishaHanteiRate"
        Me.txtDozokuKaishaHanteiRate.ReadOnly = True
        Me.txtDozokuKaishaHanteiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtDozokuKaishaHanteiRate.Size = New System.Drawing.Size(55, 24)
        Me.txtDozokuKaishaHanteiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtDozokuKaishaHanteiRate.TabIndex = 0
        Me.txtDozokuKaishaHanteiRate.TabStop = False
        Me.txtDozokuKaishaHanteiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txtDozokuKaishaHanteiRate.Value = Nothing
        '
        'txt21ShainGokeiNinzu
        '
        Me.txt21ShainGokeiNinzu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt21ShainGokeiNinzu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txt21ShainGokeiNinzu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txt21ShainGokeiNinzu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShainGokeiNinzu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt21ShainGokeiNinzu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txt21ShainGokeiNinzu.Location = New System.Drawing.Point(644, 213)
        Me.txt21ShainGokeiNinzu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txt21ShainGokeiNinzu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txt21ShainGokeiNinzu.Name = "txt21ShainGokeiNinzu"
        Me.txt21ShainGokeiNinzu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txt21ShainGokeiNinzu.Size = New System.Drawing.Size(127, 24)
        Me.txt21ShainGokeiNinzu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txt21ShainGokeiNinzu.TabIndex = 9
        Me.txt21ShainGokeiNinzu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Near
        Me.txt21ShainGokeiNinzu.Value = Nothing
        '
        'txtShain3ninIkaGokeiNinzu
        '
        Me.txtShain3ninIkaGokeiNinzu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShain3ninIkaGokeiNinzu.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtShain3ninIkaGokeiNinzu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtShain3ninIkaGokeiNinzu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShain3ninIkaGokeiNinzu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShain3ninIkaGokeiNinzu.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###", "", "", "-", "", "", "")
        Me.txtShain3ninIkaGokeiNinzu.Location = New System.Drawing.Point(238, 289)
        Me.txtShain3ninIkaGokeiNinzu.MaxValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtShain3ninIkaGokeiNinzu.MinValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtShain3ninIkaGokeiNinzu.Name = "txtShain3ninIkaGokeiNinzu"
        Me.txtShain3ninIkaGokeiNinzu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Prev})
        Me.txtShain3ninIkaGokeiNinzu.Size = New System.Drawing.Size(127, 24)
        Me.txtShain3ninIkaGokeiNinzu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Bottom, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShain3ninIkaGokeiNinzu.TabIndex = 7
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
