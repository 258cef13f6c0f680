Partial Class frmHtsC06x14
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblToDoFuKenSerect = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboToDoFuKen = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.lblKijunhouzinShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKijunhouzinShunyuwari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlKijunHojinShotoku = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.lblShotokuZei = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTekiyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShotokuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKazeiHyojun = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTotalCalc4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTotalCalc3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTotalCalc2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.txtKeigenKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt800choKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt800ikaKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKeigenShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtTotalShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt800choShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt800ikaShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtKeigenZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txt800choZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.txt800ikaZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblKouban6 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblKouban5 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblKouban4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblKouban3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblKeigenzeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNen800chou = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNen800ika = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKouban2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblNen400ika = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShotokuTotalShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKouban1 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.txt400ikaKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt400ikaShotokuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txt400ikaZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine175 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine174 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine179 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlKijunHojinShunyu = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtJigyoShunyugakuZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShunyuwari3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShunyuwari2 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtJigyoShunyugakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoShunyugakuKijunhojin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtJigyoShunyugakuShunyuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKouban10 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblKouban9 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblJigyoShunyugaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblJigyoShunyugakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblKijunhozinShunyuwari = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblZeiritsu2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShunyuwariKazei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblKouban8 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShunyukingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShunyuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblKouban7 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblSyunyukingakuTotal = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtShunyuKijunhouzin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuShunyuwari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtShunyuZeiritsu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblTekiyo2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblMessage2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMessage1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblMessage3 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKijunHojinShotoku.SuspendLayout()
        CType(Me.txtKeigenKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800choKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800ikaKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeigenShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800choShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800ikaShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKeigenZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800choZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt800ikaZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShotokuTotalShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt400ikaKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt400ikaShotokuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txt400ikaZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlKijunHojinShunyu.SuspendLayout()
        CType(Me.txtJigyoShunyugakuZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoShunyugakuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoShunyugakuKijunhojin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoShunyugakuShunyuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuKijunhouzin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuShunyuwari, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShunyuZeiritsu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 11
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
        Me.grpKoteiGuide.TabIndex = 88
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
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(664, 17)
        Me.lblTitle.TabIndex = 89
        Me.lblTitle.Text = "第六号様式別表十四　基準法人所得割額及び基準法人収入割額に関する計算書"
        '
        'lblToDoFuKenSerect
        '
        Appearance3.TextHAlignAsString = "Left"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblToDoFuKenSerect.Appearance = Appearance3
        Me.lblToDoFuKenSerect.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblToDoFuKenSerect.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToDoFuKenSerect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblToDoFuKenSerect.Location = New System.Drawing.Point(19, 36)
        Me.lblToDoFuKenSerect.Name = "lblToDoFuKenSerect"
        Me.lblToDoFuKenSerect.Size = New System.Drawing.Size(100, 20)
        Me.lblToDoFuKenSerect.TabIndex = 1714
        Me.lblToDoFuKenSerect.Text = "都道府県選択"
        '
        'cboToDoFuKen
        '
        Me.cboToDoFuKen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboToDoFuKen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboToDoFuKen.IntegralHeight = False
        Me.cboToDoFuKen.Location = New System.Drawing.Point(119, 36)
        Me.cboToDoFuKen.MaxDropDownItems = 15
        Me.cboToDoFuKen.Name = "cboToDoFuKen"
        Me.cboToDoFuKen.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.cboToDoFuKen.Size = New System.Drawing.Size(120, 20)
        Me.cboToDoFuKen.TabIndex = 0
        Me.cboToDoFuKen.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.cboToDoFuKen.Value = ""
        '
        'lblKijunhouzinShotokuwari
        '
        Appearance8.TextHAlignAsString = "Left"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblKijunhouzinShotokuwari.Appearance = Appearance8
        Me.lblKijunhouzinShotokuwari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblKijunhouzinShotokuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKijunhouzinShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKijunhouzinShotokuwari.Location = New System.Drawing.Point(4, 72)
        Me.lblKijunhouzinShotokuwari.Name = "lblKijunhouzinShotokuwari"
        Me.lblKijunhouzinShotokuwari.Size = New System.Drawing.Size(194, 20)
        Me.lblKijunhouzinShotokuwari.TabIndex = 1715
        Me.lblKijunhouzinShotokuwari.Text = "1.基準法人所得割額の計算"
        '
        'lblKijunhouzinShunyuwari
        '
        Appearance15.TextHAlignAsString = "Left"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKijunhouzinShunyuwari.Appearance = Appearance15
        Me.lblKijunhouzinShunyuwari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblKijunhouzinShunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKijunhouzinShunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKijunhouzinShunyuwari.Location = New System.Drawing.Point(4, 319)
        Me.lblKijunhouzinShunyuwari.Name = "lblKijunhouzinShunyuwari"
        Me.lblKijunhouzinShunyuwari.Size = New System.Drawing.Size(194, 20)
        Me.lblKijunhouzinShunyuwari.TabIndex = 2422
        Me.lblKijunhouzinShunyuwari.Text = "2.基準法人収入割額の計算"
        '
        'pnlKijunHojinShotoku
        '
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblShotokuZei)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblTekiyo)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblZeigaku)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblShotokuTotal)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKazeiHyojun)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblZeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine12)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine11)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine10)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine9)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine8)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine7)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine6)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine4)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine3)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblTotalCalc4)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblTotalCalc3)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblTotalCalc2)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtKeigenKijunhouzin)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtTotalKijunhouzin)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800choKijunhouzin)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800ikaKijunhouzin)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtKeigenShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtTotalShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800choShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800ikaShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtKeigenZeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800choZeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt800ikaZeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban6)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban5)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban4)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban3)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKeigenzeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblTotal)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblNen800chou)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblNen800ika)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban2)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblNen400ika)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txtShotokuTotalShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.lblKouban1)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt400ikaKijunhouzin)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt400ikaShotokuwari)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.txt400ikaZeiritsu)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine175)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine174)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine179)
        Me.pnlKijunHojinShotoku.Controls.Add(Me.JalnorexLine21)
        Me.pnlKijunHojinShotoku.Location = New System.Drawing.Point(24, 100)
        Me.pnlKijunHojinShotoku.Name = "pnlKijunHojinShotoku"
        Me.pnlKijunHojinShotoku.Size = New System.Drawing.Size(800, 196)
        Me.pnlKijunHojinShotoku.TabIndex = 1
        '
        'lblShotokuZei
        '
        Me.lblShotokuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuZei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShotokuZei.IsVertical = True
        Me.lblShotokuZei.Location = New System.Drawing.Point(6, 29)
        Me.lblShotokuZei.Name = "lblShotokuZei"
        Me.lblShotokuZei.Size = New System.Drawing.Size(25, 160)
        Me.lblShotokuZei.TabIndex = 2471
        Me.lblShotokuZei.TabStop = False
        Me.lblShotokuZei.Text = "法第七十二条の二第一項第一号に掲げる事業の所得割"
        Me.lblShotokuZei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTekiyo
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTekiyo.Appearance = Appearance2
        Me.lblTekiyo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTekiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTekiyo.Location = New System.Drawing.Point(3, 3)
        Me.lblTekiyo.Name = "lblTekiyo"
        Me.lblTekiyo.Size = New System.Drawing.Size(430, 27)
        Me.lblTekiyo.TabIndex = 2422
        Me.lblTekiyo.Text = "摘　　　　　　　　要"
        '
        'lblZeigaku
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblZeigaku.Appearance = Appearance16
        Me.lblZeigaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeigaku.Location = New System.Drawing.Point(658, 3)
        Me.lblZeigaku.Name = "lblZeigaku"
        Me.lblZeigaku.Size = New System.Drawing.Size(138, 27)
        Me.lblZeigaku.TabIndex = 2425
        Me.lblZeigaku.Text = "基準法人所得割額"
        '
        'lblShotokuTotal
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblShotokuTotal.Appearance = Appearance17
        Me.lblShotokuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShotokuTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShotokuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShotokuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShotokuTotal.Location = New System.Drawing.Point(34, 29)
        Me.lblShotokuTotal.Name = "lblShotokuTotal"
        Me.lblShotokuTotal.Size = New System.Drawing.Size(370, 28)
        Me.lblShotokuTotal.TabIndex = 2432
        Me.lblShotokuTotal.Text = "所 　　得　　　金　 　額　　　総　　　額"
        '
        'lblKazeiHyojun
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojun.Appearance = Appearance18
        Me.lblKazeiHyojun.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojun.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojun.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKazeiHyojun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKazeiHyojun.Location = New System.Drawing.Point(432, 3)
        Me.lblKazeiHyojun.Name = "lblKazeiHyojun"
        Me.lblKazeiHyojun.Size = New System.Drawing.Size(135, 27)
        Me.lblKazeiHyojun.TabIndex = 2423
        Me.lblKazeiHyojun.Text = "所得割の課税標準"
        '
        'lblZeiritsu
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblZeiritsu.Appearance = Appearance4
        Me.lblZeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu.Location = New System.Drawing.Point(566, 3)
        Me.lblZeiritsu.Name = "lblZeiritsu"
        Me.lblZeiritsu.Size = New System.Drawing.Size(94, 27)
        Me.lblZeiritsu.TabIndex = 2424
        Me.lblZeiritsu.Text = "税率( /100)"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine12.Location = New System.Drawing.Point(404, 164)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine12.TabIndex = 2469
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine11.Location = New System.Drawing.Point(404, 137)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine11.TabIndex = 2468
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine10.Location = New System.Drawing.Point(404, 110)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine10.TabIndex = 2467
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine9.Location = New System.Drawing.Point(404, 83)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine9.TabIndex = 2466
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine8.Location = New System.Drawing.Point(404, 56)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine8.TabIndex = 2465
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine7.Location = New System.Drawing.Point(658, 28)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine7.TabIndex = 2464
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine6.Location = New System.Drawing.Point(566, 28)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine6.TabIndex = 2463
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine4.Location = New System.Drawing.Point(404, 191)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine4.TabIndex = 2461
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine3.Location = New System.Drawing.Point(432, 28)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 164)
        Me.JalnorexLine3.TabIndex = 2460
        Me.JalnorexLine3.TabStop = False
        '
        'lblTotalCalc4
        '
        Me.lblTotalCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalCalc4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalCalc4.IsEllipse = True
        Me.lblTotalCalc4.Location = New System.Drawing.Point(288, 141)
        Me.lblTotalCalc4.Name = "lblTotalCalc4"
        Me.lblTotalCalc4.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalCalc4.TabIndex = 2459
        Me.lblTotalCalc4.TabStop = False
        Me.lblTotalCalc4.Text = "4"
        Me.lblTotalCalc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalCalc3
        '
        Me.lblTotalCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalCalc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalCalc3.IsEllipse = True
        Me.lblTotalCalc3.Location = New System.Drawing.Point(242, 141)
        Me.lblTotalCalc3.Name = "lblTotalCalc3"
        Me.lblTotalCalc3.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalCalc3.TabIndex = 2458
        Me.lblTotalCalc3.TabStop = False
        Me.lblTotalCalc3.Text = "3"
        Me.lblTotalCalc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalCalc2
        '
        Me.lblTotalCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalCalc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalCalc2.IsEllipse = True
        Me.lblTotalCalc2.Location = New System.Drawing.Point(196, 141)
        Me.lblTotalCalc2.Name = "lblTotalCalc2"
        Me.lblTotalCalc2.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalCalc2.TabIndex = 2457
        Me.lblTotalCalc2.TabStop = False
        Me.lblTotalCalc2.Text = "2"
        Me.lblTotalCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKeigenKijunhouzin
        '
        Me.txtKeigenKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeigenKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeigenKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeigenKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeigenKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeigenKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKeigenKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeigenKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeigenKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeigenKijunhouzin.Location = New System.Drawing.Point(672, 168)
        Me.txtKeigenKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeigenKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeigenKijunhouzin.Name = "txtKeigenKijunhouzin"
        Me.txtKeigenKijunhouzin.ReadOnly = True
        Me.txtKeigenKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeigenKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txtKeigenKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenKijunhouzin.TabIndex = 2456
        Me.txtKeigenKijunhouzin.TabStop = False
        Me.txtKeigenKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKeigenKijunhouzin.Value = Nothing
        '
        'txtTotalKijunhouzin
        '
        Me.txtTotalKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKijunhouzin.Location = New System.Drawing.Point(672, 141)
        Me.txtTotalKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKijunhouzin.Name = "txtTotalKijunhouzin"
        Me.txtTotalKijunhouzin.ReadOnly = True
        Me.txtTotalKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKijunhouzin.TabIndex = 2455
        Me.txtTotalKijunhouzin.TabStop = False
        Me.txtTotalKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTotalKijunhouzin.Value = Nothing
        '
        'txt800choKijunhouzin
        '
        Me.txt800choKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800choKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800choKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800choKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800choKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800choKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txt800choKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800choKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800choKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800choKijunhouzin.Location = New System.Drawing.Point(672, 113)
        Me.txt800choKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt800choKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt800choKijunhouzin.Name = "txt800choKijunhouzin"
        Me.txt800choKijunhouzin.ReadOnly = True
        Me.txt800choKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800choKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txt800choKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choKijunhouzin.TabIndex = 2454
        Me.txt800choKijunhouzin.TabStop = False
        Me.txt800choKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800choKijunhouzin.Value = Nothing
        '
        'txt800ikaKijunhouzin
        '
        Me.txt800ikaKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800ikaKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800ikaKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800ikaKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800ikaKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800ikaKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txt800ikaKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800ikaKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800ikaKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800ikaKijunhouzin.Location = New System.Drawing.Point(672, 87)
        Me.txt800ikaKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt800ikaKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt800ikaKijunhouzin.Name = "txt800ikaKijunhouzin"
        Me.txt800ikaKijunhouzin.ReadOnly = True
        Me.txt800ikaKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800ikaKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txt800ikaKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaKijunhouzin.TabIndex = 2453
        Me.txt800ikaKijunhouzin.TabStop = False
        Me.txt800ikaKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800ikaKijunhouzin.Value = Nothing
        '
        'txtKeigenShotokuwari
        '
        Me.txtKeigenShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeigenShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeigenShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeigenShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeigenShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeigenShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKeigenShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeigenShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeigenShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeigenShotokuwari.Location = New System.Drawing.Point(446, 168)
        Me.txtKeigenShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeigenShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeigenShotokuwari.Name = "txtKeigenShotokuwari"
        Me.txtKeigenShotokuwari.ReadOnly = True
        Me.txtKeigenShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeigenShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txtKeigenShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenShotokuwari.TabIndex = 2452
        Me.txtKeigenShotokuwari.TabStop = False
        Me.txtKeigenShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKeigenShotokuwari.Value = Nothing
        '
        'txtTotalShotokuwari
        '
        Me.txtTotalShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalShotokuwari.Location = New System.Drawing.Point(446, 141)
        Me.txtTotalShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShotokuwari.Name = "txtTotalShotokuwari"
        Me.txtTotalShotokuwari.ReadOnly = True
        Me.txtTotalShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShotokuwari.TabIndex = 2451
        Me.txtTotalShotokuwari.TabStop = False
        Me.txtTotalShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtTotalShotokuwari.Value = Nothing
        '
        'txt800choShotokuwari
        '
        Me.txt800choShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800choShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800choShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800choShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800choShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800choShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txt800choShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800choShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800choShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800choShotokuwari.Location = New System.Drawing.Point(446, 113)
        Me.txt800choShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt800choShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt800choShotokuwari.Name = "txt800choShotokuwari"
        Me.txt800choShotokuwari.ReadOnly = True
        Me.txt800choShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800choShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txt800choShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choShotokuwari.TabIndex = 2450
        Me.txt800choShotokuwari.TabStop = False
        Me.txt800choShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800choShotokuwari.Value = Nothing
        '
        'txt800ikaShotokuwari
        '
        Me.txt800ikaShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800ikaShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800ikaShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800ikaShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800ikaShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt800ikaShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txt800ikaShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800ikaShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800ikaShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt800ikaShotokuwari.Location = New System.Drawing.Point(446, 87)
        Me.txt800ikaShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt800ikaShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt800ikaShotokuwari.Name = "txt800ikaShotokuwari"
        Me.txt800ikaShotokuwari.ReadOnly = True
        Me.txt800ikaShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800ikaShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txt800ikaShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaShotokuwari.TabIndex = 2449
        Me.txt800ikaShotokuwari.TabStop = False
        Me.txt800ikaShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800ikaShotokuwari.Value = Nothing
        '
        'txtKeigenZeiritsu
        '
        Me.txtKeigenZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKeigenZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeigenZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKeigenZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKeigenZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKeigenZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "", "", "", "")
        Me.txtKeigenZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeigenZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "", "", "", "")
        Me.txtKeigenZeiritsu.Location = New System.Drawing.Point(584, 168)
        Me.txtKeigenZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txtKeigenZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeigenZeiritsu.Name = "txtKeigenZeiritsu"
        Me.txtKeigenZeiritsu.ReadOnly = True
        Me.txtKeigenZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKeigenZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtKeigenZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKeigenZeiritsu.TabIndex = 4
        Me.txtKeigenZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtKeigenZeiritsu.Value = Nothing
        '
        'txt800choZeiritsu
        '
        Me.txt800choZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt800choZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800choZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800choZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800choZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt800choZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "", "", "", "")
        Me.txt800choZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800choZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "", "", "", "")
        Me.txt800choZeiritsu.Location = New System.Drawing.Point(584, 113)
        Me.txt800choZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txt800choZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800choZeiritsu.Name = "txt800choZeiritsu"
        Me.txt800choZeiritsu.ReadOnly = True
        Me.txt800choZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800choZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txt800choZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800choZeiritsu.TabIndex = 3
        Me.txt800choZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800choZeiritsu.Value = Nothing
        '
        'txt800ikaZeiritsu
        '
        Me.txt800ikaZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt800ikaZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800ikaZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt800ikaZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt800ikaZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt800ikaZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "", "", "", "")
        Me.txt800ikaZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt800ikaZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "", "", "", "")
        Me.txt800ikaZeiritsu.Location = New System.Drawing.Point(584, 87)
        Me.txt800ikaZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txt800ikaZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt800ikaZeiritsu.Name = "txt800ikaZeiritsu"
        Me.txt800ikaZeiritsu.ReadOnly = True
        Me.txt800ikaZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt800ikaZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txt800ikaZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt800ikaZeiritsu.TabIndex = 2
        Me.txt800ikaZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt800ikaZeiritsu.Value = Nothing
        '
        'lblKouban6
        '
        Me.lblKouban6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouban6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban6.IsEllipse = True
        Me.lblKouban6.Location = New System.Drawing.Point(408, 168)
        Me.lblKouban6.Name = "lblKouban6"
        Me.lblKouban6.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban6.TabIndex = 2445
        Me.lblKouban6.TabStop = False
        Me.lblKouban6.Text = "6"
        Me.lblKouban6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouban5
        '
        Me.lblKouban5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouban5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban5.IsEllipse = True
        Me.lblKouban5.Location = New System.Drawing.Point(408, 142)
        Me.lblKouban5.Name = "lblKouban5"
        Me.lblKouban5.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban5.TabIndex = 2444
        Me.lblKouban5.TabStop = False
        Me.lblKouban5.Text = "5"
        Me.lblKouban5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouban4
        '
        Me.lblKouban4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouban4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban4.IsEllipse = True
        Me.lblKouban4.Location = New System.Drawing.Point(408, 114)
        Me.lblKouban4.Name = "lblKouban4"
        Me.lblKouban4.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban4.TabIndex = 2443
        Me.lblKouban4.TabStop = False
        Me.lblKouban4.Text = "4"
        Me.lblKouban4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouban3
        '
        Me.lblKouban3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKouban3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban3.IsEllipse = True
        Me.lblKouban3.Location = New System.Drawing.Point(408, 88)
        Me.lblKouban3.Name = "lblKouban3"
        Me.lblKouban3.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban3.TabIndex = 2442
        Me.lblKouban3.TabStop = False
        Me.lblKouban3.Text = "3"
        Me.lblKouban3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKeigenzeiritsu
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKeigenzeiritsu.Appearance = Appearance5
        Me.lblKeigenzeiritsu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeigenzeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKeigenzeiritsu.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeigenzeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKeigenzeiritsu.JustifyFull = True
        Me.lblKeigenzeiritsu.JustifyPaddingLeft = 50
        Me.lblKeigenzeiritsu.JustifyPaddingRight = 50
        Me.lblKeigenzeiritsu.Location = New System.Drawing.Point(34, 164)
        Me.lblKeigenzeiritsu.Name = "lblKeigenzeiritsu"
        Me.lblKeigenzeiritsu.Size = New System.Drawing.Size(370, 28)
        Me.lblKeigenzeiritsu.TabIndex = 2441
        Me.lblKeigenzeiritsu.Text = "軽減税率不適用法人の金額"
        '
        'lblTotal
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = Appearance22
        Me.lblTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTotal.Location = New System.Drawing.Point(34, 137)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(370, 28)
        Me.lblTotal.TabIndex = 2440
        Me.lblTotal.Text = "計        ＋    ＋"
        '
        'lblNen800chou
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblNen800chou.Appearance = Appearance14
        Me.lblNen800chou.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNen800chou.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNen800chou.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNen800chou.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblNen800chou.Location = New System.Drawing.Point(34, 110)
        Me.lblNen800chou.Name = "lblNen800chou"
        Me.lblNen800chou.Size = New System.Drawing.Size(370, 28)
        Me.lblNen800chou.TabIndex = 2439
        Me.lblNen800chou.Text = "年   800  万  円  を  超  え  る  金  額"
        '
        'lblNen800ika
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNen800ika.Appearance = Appearance7
        Me.lblNen800ika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNen800ika.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNen800ika.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNen800ika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblNen800ika.Location = New System.Drawing.Point(34, 83)
        Me.lblNen800ika.Name = "lblNen800ika"
        Me.lblNen800ika.Size = New System.Drawing.Size(370, 28)
        Me.lblNen800ika.TabIndex = 2438
        Me.lblNen800ika.Text = "年   400 万円を超え年 800 万円以下の金額"
        '
        'lblKouban2
        '
        Me.lblKouban2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban2.IsEllipse = True
        Me.lblKouban2.Location = New System.Drawing.Point(408, 60)
        Me.lblKouban2.Name = "lblKouban2"
        Me.lblKouban2.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban2.TabIndex = 2437
        Me.lblKouban2.TabStop = False
        Me.lblKouban2.Text = "2"
        Me.lblKouban2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNen400ika
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNen400ika.Appearance = Appearance6
        Me.lblNen400ika.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNen400ika.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNen400ika.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNen400ika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblNen400ika.Location = New System.Drawing.Point(34, 56)
        Me.lblNen400ika.Name = "lblNen400ika"
        Me.lblNen400ika.Size = New System.Drawing.Size(370, 28)
        Me.lblNen400ika.TabIndex = 2436
        Me.lblNen400ika.Text = "年   400  万   円   以  下  の　 金　 額"
        '
        'txtShotokuTotalShotokuwari
        '
        Me.txtShotokuTotalShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTotalShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuTotalShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShotokuTotalShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuTotalShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuTotalShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuTotalShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuTotalShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotalShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuTotalShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuTotalShotokuwari.Location = New System.Drawing.Point(446, 33)
        Me.txtShotokuTotalShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuTotalShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuTotalShotokuwari.Name = "txtShotokuTotalShotokuwari"
        Me.txtShotokuTotalShotokuwari.ReadOnly = True
        Me.txtShotokuTotalShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuTotalShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuTotalShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuTotalShotokuwari.TabIndex = 2435
        Me.txtShotokuTotalShotokuwari.TabStop = False
        Me.txtShotokuTotalShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShotokuTotalShotokuwari.Value = Nothing
        '
        'lblKouban1
        '
        Me.lblKouban1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban1.IsEllipse = True
        Me.lblKouban1.Location = New System.Drawing.Point(408, 34)
        Me.lblKouban1.Name = "lblKouban1"
        Me.lblKouban1.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban1.TabIndex = 2434
        Me.lblKouban1.TabStop = False
        Me.lblKouban1.Text = "1"
        Me.lblKouban1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt400ikaKijunhouzin
        '
        Me.txt400ikaKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt400ikaKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt400ikaKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt400ikaKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt400ikaKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt400ikaKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txt400ikaKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt400ikaKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt400ikaKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt400ikaKijunhouzin.Location = New System.Drawing.Point(672, 60)
        Me.txt400ikaKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt400ikaKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt400ikaKijunhouzin.Name = "txt400ikaKijunhouzin"
        Me.txt400ikaKijunhouzin.ReadOnly = True
        Me.txt400ikaKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt400ikaKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txt400ikaKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaKijunhouzin.TabIndex = 2431
        Me.txt400ikaKijunhouzin.TabStop = False
        Me.txt400ikaKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt400ikaKijunhouzin.Value = Nothing
        '
        'txt400ikaShotokuwari
        '
        Me.txt400ikaShotokuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt400ikaShotokuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt400ikaShotokuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt400ikaShotokuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt400ikaShotokuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txt400ikaShotokuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txt400ikaShotokuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt400ikaShotokuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaShotokuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt400ikaShotokuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txt400ikaShotokuwari.Location = New System.Drawing.Point(446, 60)
        Me.txt400ikaShotokuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txt400ikaShotokuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txt400ikaShotokuwari.Name = "txt400ikaShotokuwari"
        Me.txt400ikaShotokuwari.ReadOnly = True
        Me.txt400ikaShotokuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt400ikaShotokuwari.Size = New System.Drawing.Size(108, 20)
        Me.txt400ikaShotokuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaShotokuwari.TabIndex = 2430
        Me.txt400ikaShotokuwari.TabStop = False
        Me.txt400ikaShotokuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt400ikaShotokuwari.Value = Nothing
        '
        'txt400ikaZeiritsu
        '
        Me.txt400ikaZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txt400ikaZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt400ikaZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txt400ikaZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt400ikaZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txt400ikaZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.0", "", "", "", "", "", "")
        Me.txt400ikaZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt400ikaZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.0", "", "", "", "", "", "")
        Me.txt400ikaZeiritsu.Location = New System.Drawing.Point(584, 60)
        Me.txt400ikaZeiritsu.MaxValue = New Decimal(New Integer() {99, 0, 0, 65536})
        Me.txt400ikaZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt400ikaZeiritsu.Name = "txt400ikaZeiritsu"
        Me.txt400ikaZeiritsu.ReadOnly = True
        Me.txt400ikaZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txt400ikaZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txt400ikaZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txt400ikaZeiritsu.TabIndex = 1
        Me.txt400ikaZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txt400ikaZeiritsu.Value = Nothing
        '
        'JalnorexLine175
        '
        Me.JalnorexLine175.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine175.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine175.Location = New System.Drawing.Point(565, 137)
        Me.JalnorexLine175.Name = "JalnorexLine175"
        Me.JalnorexLine175.Size = New System.Drawing.Size(94, 27)
        Me.JalnorexLine175.TabIndex = 2447
        Me.JalnorexLine175.TabStop = False
        '
        'JalnorexLine174
        '
        Me.JalnorexLine174.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine174.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine174.Location = New System.Drawing.Point(565, 30)
        Me.JalnorexLine174.Name = "JalnorexLine174"
        Me.JalnorexLine174.Size = New System.Drawing.Size(93, 26)
        Me.JalnorexLine174.TabIndex = 2446
        Me.JalnorexLine174.TabStop = False
        '
        'JalnorexLine179
        '
        Me.JalnorexLine179.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine179.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine179.Location = New System.Drawing.Point(651, 30)
        Me.JalnorexLine179.Name = "JalnorexLine179"
        Me.JalnorexLine179.Size = New System.Drawing.Size(144, 27)
        Me.JalnorexLine179.TabIndex = 2448
        Me.JalnorexLine179.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine21.LineWidth = 2
        Me.JalnorexLine21.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(795, 191)
        Me.JalnorexLine21.TabIndex = 2470
        Me.JalnorexLine21.TabStop = False
        '
        'pnlKijunHojinShunyu
        '
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtJigyoShunyugakuZeiritsu)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine5)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine23)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine22)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblShunyuwari3)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblShunyuwari2)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine13)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine18)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine17)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtJigyoShunyugakuTotal)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtJigyoShunyugakuKijunhojin)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtJigyoShunyugakuShunyuwari)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine15)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine19)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblKouban10)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblKouban9)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblJigyoShunyugaku)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblJigyoShunyugakuTotal)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblKijunhozinShunyuwari)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblZeiritsu2)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblShunyuwariKazei)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine16)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine14)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblKouban8)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblShunyukingaku)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtShunyuTotal)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblKouban7)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblSyunyukingakuTotal)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtShunyuKijunhouzin)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtShunyuShunyuwari)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.txtShunyuZeiritsu)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine1)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.lblTekiyo2)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine2)
        Me.pnlKijunHojinShunyu.Controls.Add(Me.JalnorexLine20)
        Me.pnlKijunHojinShunyu.Location = New System.Drawing.Point(24, 349)
        Me.pnlKijunHojinShunyu.Name = "pnlKijunHojinShunyu"
        Me.pnlKijunHojinShunyu.Size = New System.Drawing.Size(800, 160)
        Me.pnlKijunHojinShunyu.TabIndex = 5
        '
        'txtJigyoShunyugakuZeiritsu
        '
        Me.txtJigyoShunyugakuZeiritsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJigyoShunyugakuZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoShunyugakuZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoShunyugakuZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoShunyugakuZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyoShunyugakuZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "", "", "", "")
        Me.txtJigyoShunyugakuZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShunyugakuZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "", "", "", "")
        Me.txtJigyoShunyugakuZeiritsu.Location = New System.Drawing.Point(585, 124)
        Me.txtJigyoShunyugakuZeiritsu.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtJigyoShunyugakuZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoShunyugakuZeiritsu.Name = "txtJigyoShunyugakuZeiritsu"
        Me.txtJigyoShunyugakuZeiritsu.ReadOnly = True
        Me.txtJigyoShunyugakuZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShunyugakuZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtJigyoShunyugakuZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuZeiritsu.TabIndex = 10
        Me.txtJigyoShunyugakuZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoShunyugakuZeiritsu.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine5.Location = New System.Drawing.Point(404, 89)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine5.TabIndex = 2479
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine23.Location = New System.Drawing.Point(3, 28)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(430, 1)
        Me.JalnorexLine23.TabIndex = 2489
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine22.Location = New System.Drawing.Point(3, 89)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(45, 1)
        Me.JalnorexLine22.TabIndex = 2488
        Me.JalnorexLine22.TabStop = False
        '
        'lblShunyuwari3
        '
        Me.lblShunyuwari3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwari3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuwari3.IsVertical = True
        Me.lblShunyuwari3.Location = New System.Drawing.Point(6, 89)
        Me.lblShunyuwari3.Name = "lblShunyuwari3"
        Me.lblShunyuwari3.Size = New System.Drawing.Size(38, 59)
        Me.lblShunyuwari3.TabIndex = 2487
        Me.lblShunyuwari3.TabStop = False
        Me.lblShunyuwari3.Tag = ""
        Me.lblShunyuwari3.Text = "法第七十二条の二第一項第三号に掲げる事業の収入割"
        Me.lblShunyuwari3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblShunyuwari2
        '
        Me.lblShunyuwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShunyuwari2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShunyuwari2.IsVertical = True
        Me.lblShunyuwari2.Location = New System.Drawing.Point(6, 28)
        Me.lblShunyuwari2.Name = "lblShunyuwari2"
        Me.lblShunyuwari2.Size = New System.Drawing.Size(38, 59)
        Me.lblShunyuwari2.TabIndex = 2424
        Me.lblShunyuwari2.TabStop = False
        Me.lblShunyuwari2.Tag = ""
        Me.lblShunyuwari2.Text = "法第七十二条の二第一項第二号に掲げる事業の収入割"
        Me.lblShunyuwari2.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine13.Location = New System.Drawing.Point(404, 119)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine13.TabIndex = 2480
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine18.Location = New System.Drawing.Point(658, 28)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine18.TabIndex = 2471
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine17.Location = New System.Drawing.Point(566, 28)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine17.TabIndex = 2470
        Me.JalnorexLine17.TabStop = False
        '
        'txtJigyoShunyugakuTotal
        '
        Me.txtJigyoShunyugakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoShunyugakuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoShunyugakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoShunyugakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoShunyugakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShunyugakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuTotal.Location = New System.Drawing.Point(443, 94)
        Me.txtJigyoShunyugakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoShunyugakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoShunyugakuTotal.Name = "txtJigyoShunyugakuTotal"
        Me.txtJigyoShunyugakuTotal.ReadOnly = True
        Me.txtJigyoShunyugakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShunyugakuTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoShunyugakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuTotal.TabIndex = 8
        Me.txtJigyoShunyugakuTotal.TabStop = False
        Me.txtJigyoShunyugakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoShunyugakuTotal.Value = Nothing
        '
        'txtJigyoShunyugakuKijunhojin
        '
        Me.txtJigyoShunyugakuKijunhojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuKijunhojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoShunyugakuKijunhojin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoShunyugakuKijunhojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoShunyugakuKijunhojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuKijunhojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoShunyugakuKijunhojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuKijunhojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuKijunhojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShunyugakuKijunhojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuKijunhojin.Location = New System.Drawing.Point(675, 124)
        Me.txtJigyoShunyugakuKijunhojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoShunyugakuKijunhojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoShunyugakuKijunhojin.Name = "txtJigyoShunyugakuKijunhojin"
        Me.txtJigyoShunyugakuKijunhojin.ReadOnly = True
        Me.txtJigyoShunyugakuKijunhojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShunyugakuKijunhojin.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoShunyugakuKijunhojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuKijunhojin.TabIndex = 2483
        Me.txtJigyoShunyugakuKijunhojin.TabStop = False
        Me.txtJigyoShunyugakuKijunhojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoShunyugakuKijunhojin.Value = Nothing
        '
        'txtJigyoShunyugakuShunyuwari
        '
        Me.txtJigyoShunyugakuShunyuwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuShunyuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoShunyugakuShunyuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtJigyoShunyugakuShunyuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyoShunyugakuShunyuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoShunyugakuShunyuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyoShunyugakuShunyuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuShunyuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuShunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoShunyugakuShunyuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoShunyugakuShunyuwari.Location = New System.Drawing.Point(443, 124)
        Me.txtJigyoShunyugakuShunyuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoShunyugakuShunyuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoShunyugakuShunyuwari.Name = "txtJigyoShunyugakuShunyuwari"
        Me.txtJigyoShunyugakuShunyuwari.ReadOnly = True
        Me.txtJigyoShunyugakuShunyuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoShunyugakuShunyuwari.Size = New System.Drawing.Size(108, 20)
        Me.txtJigyoShunyugakuShunyuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoShunyugakuShunyuwari.TabIndex = 9
        Me.txtJigyoShunyugakuShunyuwari.TabStop = False
        Me.txtJigyoShunyugakuShunyuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtJigyoShunyugakuShunyuwari.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine15.Location = New System.Drawing.Point(565, 89)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(93, 30)
        Me.JalnorexLine15.TabIndex = 2485
        Me.JalnorexLine15.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine19.Location = New System.Drawing.Point(652, 90)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(143, 30)
        Me.JalnorexLine19.TabIndex = 2486
        Me.JalnorexLine19.TabStop = False
        '
        'lblKouban10
        '
        Me.lblKouban10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban10.IsEllipse = True
        Me.lblKouban10.Location = New System.Drawing.Point(408, 124)
        Me.lblKouban10.Name = "lblKouban10"
        Me.lblKouban10.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban10.TabIndex = 2478
        Me.lblKouban10.TabStop = False
        Me.lblKouban10.Text = "10"
        Me.lblKouban10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKouban9
        '
        Me.lblKouban9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban9.IsEllipse = True
        Me.lblKouban9.Location = New System.Drawing.Point(408, 94)
        Me.lblKouban9.Name = "lblKouban9"
        Me.lblKouban9.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban9.TabIndex = 2477
        Me.lblKouban9.TabStop = False
        Me.lblKouban9.Text = "9"
        Me.lblKouban9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJigyoShunyugaku
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblJigyoShunyugaku.Appearance = Appearance9
        Me.lblJigyoShunyugaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShunyugaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoShunyugaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoShunyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoShunyugaku.Location = New System.Drawing.Point(47, 119)
        Me.lblJigyoShunyugaku.Name = "lblJigyoShunyugaku"
        Me.lblJigyoShunyugaku.Size = New System.Drawing.Size(358, 32)
        Me.lblJigyoShunyugaku.TabIndex = 2476
        Me.lblJigyoShunyugaku.Text = "収   　　　　入  　　　　　金   　　　　額"
        '
        'lblJigyoShunyugakuTotal
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblJigyoShunyugakuTotal.Appearance = Appearance12
        Me.lblJigyoShunyugakuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyoShunyugakuTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoShunyugakuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoShunyugakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblJigyoShunyugakuTotal.Location = New System.Drawing.Point(47, 89)
        Me.lblJigyoShunyugakuTotal.Name = "lblJigyoShunyugakuTotal"
        Me.lblJigyoShunyugakuTotal.Size = New System.Drawing.Size(358, 32)
        Me.lblJigyoShunyugakuTotal.TabIndex = 2475
        Me.lblJigyoShunyugakuTotal.Text = "収　　　入　　　金　　　額　　　総　　　額"
        '
        'lblKijunhozinShunyuwari
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKijunhozinShunyuwari.Appearance = Appearance10
        Me.lblKijunhozinShunyuwari.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKijunhozinShunyuwari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKijunhozinShunyuwari.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKijunhozinShunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblKijunhozinShunyuwari.Location = New System.Drawing.Point(658, 2)
        Me.lblKijunhozinShunyuwari.Name = "lblKijunhozinShunyuwari"
        Me.lblKijunhozinShunyuwari.Size = New System.Drawing.Size(138, 27)
        Me.lblKijunhozinShunyuwari.TabIndex = 2441
        Me.lblKijunhozinShunyuwari.Text = "基準法人収入割額"
        '
        'lblZeiritsu2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZeiritsu2.Appearance = Appearance11
        Me.lblZeiritsu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeiritsu2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeiritsu2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblZeiritsu2.Location = New System.Drawing.Point(566, 2)
        Me.lblZeiritsu2.Name = "lblZeiritsu2"
        Me.lblZeiritsu2.Size = New System.Drawing.Size(94, 27)
        Me.lblZeiritsu2.TabIndex = 2440
        Me.lblZeiritsu2.Text = "税率( /100)"
        '
        'lblShunyuwariKazei
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblShunyuwariKazei.Appearance = Appearance20
        Me.lblShunyuwariKazei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyuwariKazei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyuwariKazei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyuwariKazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShunyuwariKazei.Location = New System.Drawing.Point(432, 2)
        Me.lblShunyuwariKazei.Name = "lblShunyuwariKazei"
        Me.lblShunyuwariKazei.Size = New System.Drawing.Size(135, 27)
        Me.lblShunyuwariKazei.TabIndex = 2439
        Me.lblShunyuwariKazei.Text = "収入割の課税標準"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Line
        Me.JalnorexLine16.Location = New System.Drawing.Point(432, 28)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(1, 122)
        Me.JalnorexLine16.TabIndex = 2469
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine14.Location = New System.Drawing.Point(404, 59)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(392, 1)
        Me.JalnorexLine14.TabIndex = 2467
        Me.JalnorexLine14.TabStop = False
        '
        'lblKouban8
        '
        Me.lblKouban8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban8.IsEllipse = True
        Me.lblKouban8.Location = New System.Drawing.Point(408, 64)
        Me.lblKouban8.Name = "lblKouban8"
        Me.lblKouban8.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban8.TabIndex = 2450
        Me.lblKouban8.TabStop = False
        Me.lblKouban8.Text = "8"
        Me.lblKouban8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShunyukingaku
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblShunyukingaku.Appearance = Appearance21
        Me.lblShunyukingaku.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShunyukingaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShunyukingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShunyukingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShunyukingaku.Location = New System.Drawing.Point(47, 59)
        Me.lblShunyukingaku.Name = "lblShunyukingaku"
        Me.lblShunyukingaku.Size = New System.Drawing.Size(358, 32)
        Me.lblShunyukingaku.TabIndex = 2449
        Me.lblShunyukingaku.Text = "収   　　　　入  　　　　　金   　　　　額"
        '
        'txtShunyuTotal
        '
        Me.txtShunyuTotal.BackColor = System.Drawing.Color.White
        Me.txtShunyuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuTotal.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuTotal.Location = New System.Drawing.Point(443, 34)
        Me.txtShunyuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuTotal.Name = "txtShunyuTotal"
        Me.txtShunyuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuTotal.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuTotal.TabIndex = 5
        Me.txtShunyuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShunyuTotal.Value = Nothing
        '
        'lblKouban7
        '
        Me.lblKouban7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKouban7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKouban7.IsEllipse = True
        Me.lblKouban7.Location = New System.Drawing.Point(408, 34)
        Me.lblKouban7.Name = "lblKouban7"
        Me.lblKouban7.Size = New System.Drawing.Size(20, 20)
        Me.lblKouban7.TabIndex = 2447
        Me.lblKouban7.TabStop = False
        Me.lblKouban7.Text = "7"
        Me.lblKouban7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSyunyukingakuTotal
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblSyunyukingakuTotal.Appearance = Appearance19
        Me.lblSyunyukingakuTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSyunyukingakuTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSyunyukingakuTotal.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSyunyukingakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSyunyukingakuTotal.Location = New System.Drawing.Point(47, 28)
        Me.lblSyunyukingakuTotal.Name = "lblSyunyukingakuTotal"
        Me.lblSyunyukingakuTotal.Size = New System.Drawing.Size(358, 32)
        Me.lblSyunyukingakuTotal.TabIndex = 2445
        Me.lblSyunyukingakuTotal.Text = "収　　　入　　　金　　　額　　　総　　　額"
        '
        'txtShunyuKijunhouzin
        '
        Me.txtShunyuKijunhouzin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuKijunhouzin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuKijunhouzin.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuKijunhouzin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuKijunhouzin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuKijunhouzin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuKijunhouzin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuKijunhouzin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuKijunhouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuKijunhouzin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShunyuKijunhouzin.Location = New System.Drawing.Point(675, 64)
        Me.txtShunyuKijunhouzin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuKijunhouzin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuKijunhouzin.Name = "txtShunyuKijunhouzin"
        Me.txtShunyuKijunhouzin.ReadOnly = True
        Me.txtShunyuKijunhouzin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuKijunhouzin.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuKijunhouzin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuKijunhouzin.TabIndex = 2444
        Me.txtShunyuKijunhouzin.TabStop = False
        Me.txtShunyuKijunhouzin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShunyuKijunhouzin.Value = Nothing
        '
        'txtShunyuShunyuwari
        '
        Me.txtShunyuShunyuwari.BackColor = System.Drawing.Color.White
        Me.txtShunyuShunyuwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuShunyuwari.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuShunyuwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuShunyuwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuShunyuwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShunyuShunyuwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuShunyuwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShunyuwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuShunyuwari.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShunyuShunyuwari.Location = New System.Drawing.Point(443, 64)
        Me.txtShunyuShunyuwari.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShunyuShunyuwari.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShunyuShunyuwari.Name = "txtShunyuShunyuwari"
        Me.txtShunyuShunyuwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuShunyuwari.Size = New System.Drawing.Size(108, 20)
        Me.txtShunyuShunyuwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuShunyuwari.TabIndex = 6
        Me.txtShunyuShunyuwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShunyuShunyuwari.Value = Nothing
        '
        'txtShunyuZeiritsu
        '
        Me.txtShunyuZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtShunyuZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuZeiritsu.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShunyuZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShunyuZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.00", "", "", "", "", "", "")
        Me.txtShunyuZeiritsu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShunyuZeiritsu.Format = New GrapeCity.Win.Input.NumberFormat("0.00", "", "", "", "", "", "")
        Me.txtShunyuZeiritsu.Location = New System.Drawing.Point(585, 64)
        Me.txtShunyuZeiritsu.MaxValue = New Decimal(New Integer() {999, 0, 0, 131072})
        Me.txtShunyuZeiritsu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuZeiritsu.Name = "txtShunyuZeiritsu"
        Me.txtShunyuZeiritsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShunyuZeiritsu.Size = New System.Drawing.Size(56, 20)
        Me.txtShunyuZeiritsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShunyuZeiritsu.TabIndex = 7
        Me.txtShunyuZeiritsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Top
        Me.txtShunyuZeiritsu.Value = Nothing
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine1.Location = New System.Drawing.Point(565, 29)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(93, 30)
        Me.JalnorexLine1.TabIndex = 2451
        Me.JalnorexLine1.TabStop = False
        '
        'lblTekiyo2
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblTekiyo2.Appearance = Appearance23
        Me.lblTekiyo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTekiyo2.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTekiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTekiyo2.Location = New System.Drawing.Point(4, 3)
        Me.lblTekiyo2.Name = "lblTekiyo2"
        Me.lblTekiyo2.Size = New System.Drawing.Size(429, 26)
        Me.lblTekiyo2.TabIndex = 2438
        Me.lblTekiyo2.Text = "摘　　　　　　　　要"
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.VerticalDots
        Me.JalnorexLine2.Location = New System.Drawing.Point(655, 29)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(140, 30)
        Me.JalnorexLine2.TabIndex = 2452
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Border
        Me.JalnorexLine20.LineWidth = 2
        Me.JalnorexLine20.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(795, 151)
        Me.JalnorexLine20.TabIndex = 2473
        Me.JalnorexLine20.TabStop = False
        '
        'lblMessage2
        '
        Appearance24.ForeColor = System.Drawing.Color.Red
        Appearance24.TextHAlignAsString = "Left"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblMessage2.Appearance = Appearance24
        Me.lblMessage2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblMessage2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblMessage2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage2.Location = New System.Drawing.Point(243, 55)
        Me.lblMessage2.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMessage2.Name = "lblMessage2"
        Me.lblMessage2.Size = New System.Drawing.Size(643, 18)
        Me.lblMessage2.TabIndex = 2423
        Me.lblMessage2.Text = "　第六号様式別表十四を作成する場合は、『第六号様式（その２）』の「第六号様式別表十四」で"
        '
        'lblMessage1
        '
        Appearance25.ForeColor = System.Drawing.Color.Red
        Appearance25.TextHAlignAsString = "Left"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblMessage1.Appearance = Appearance25
        Me.lblMessage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage1.Location = New System.Drawing.Point(243, 34)
        Me.lblMessage1.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMessage1.Name = "lblMessage1"
        Me.lblMessage1.Size = New System.Drawing.Size(360, 18)
        Me.lblMessage1.TabIndex = 2425
        Me.lblMessage1.Text = "※第六号様式別表十四が作成されていません。"
        '
        'lblMessage3
        '
        Appearance26.ForeColor = System.Drawing.Color.Red
        Appearance26.TextHAlignAsString = "Left"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblMessage3.Appearance = Appearance26
        Me.lblMessage3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage3.Location = New System.Drawing.Point(243, 76)
        Me.lblMessage3.Margin = New System.Windows.Forms.Padding(0)
        Me.lblMessage3.Name = "lblMessage3"
        Me.lblMessage3.Size = New System.Drawing.Size(418, 18)
        Me.lblMessage3.TabIndex = 2427
        Me.lblMessage3.Text = """作成する（標準税率不適用）""を選択してください。"
        '
        'frmHtsC06x14
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblMessage3)
        Me.Controls.Add(Me.lblMessage1)
        Me.Controls.Add(Me.pnlKijunHojinShunyu)
        Me.Controls.Add(Me.pnlKijunHojinShotoku)
        Me.Controls.Add(Me.lblKijunhouzinShunyuwari)
        Me.Controls.Add(Me.lblKijunhouzinShotokuwari)
        Me.Controls.Add(Me.lblToDoFuKenSerect)
        Me.Controls.Add(Me.cboToDoFuKen)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.lblMessage2)
        Me.Name = "frmHtsC06x14"
        Me.ReportClassName = New String() {"HtsC06x14Edit"}
        Me.Controls.SetChildIndex(Me.lblMessage2, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblTitle, 0)
        Me.Controls.SetChildIndex(Me.cboToDoFuKen, 0)
        Me.Controls.SetChildIndex(Me.lblToDoFuKenSerect, 0)
        Me.Controls.SetChildIndex(Me.lblKijunhouzinShotokuwari, 0)
        Me.Controls.SetChildIndex(Me.lblKijunhouzinShunyuwari, 0)
        Me.Controls.SetChildIndex(Me.pnlKijunHojinShotoku, 0)
        Me.Controls.SetChildIndex(Me.pnlKijunHojinShunyu, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblMessage1, 0)
        Me.Controls.SetChildIndex(Me.lblMessage3, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboToDoFuKen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKijunHojinShotoku.ResumeLayout(False)
        CType(Me.txtKeigenKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800choKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800ikaKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeigenShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800choShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800ikaShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKeigenZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800choZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt800ikaZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShotokuTotalShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt400ikaKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt400ikaShotokuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txt400ikaZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlKijunHojinShunyu.ResumeLayout(False)
        CType(Me.txtJigyoShunyugakuZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShunyugakuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShunyugakuKijunhojin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoShunyugakuShunyuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuKijunhouzin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuShunyuwari, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShunyuZeiritsu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
