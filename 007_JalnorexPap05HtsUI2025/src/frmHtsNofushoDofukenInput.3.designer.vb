Partial Public Class frmHtsNofushoDofukenInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

    'メモ:  以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エデイタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance86 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance87 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance88 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance89 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance84 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance85 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceRep15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceRep1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceRep4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AppearanceRep2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance91 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNofushoNofushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.JalnorexLabel1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlNofusho5 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtNofushoToNoki = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2()
        Me.txtNofushoFromNoki = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2()
        Me.optTyukan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSyusei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKosei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKettei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optSonota = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNofushoToNoki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoFromNoki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoNoki1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linNofusho6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlNofusho4 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.optGaitouNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optFunofu = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optMusinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.optKasyosinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton()
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNofushoGokeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofushoEntaigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofushoRishigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofushoJukazeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofushoKasanzeiZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofushoHonzeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor()
        Me.lblNofushoKasanzeiZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoHonzeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoJukazeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoKasanzeiGaitoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoRishigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoEntaigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoGokeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linNofusho5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlNofusho2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblNofushoZeimokuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNofushoZeimokuName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlNofusho3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor()
        Me.txtAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtShimei = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShimeiDono = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblShimei4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblShimei3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.lblAddress4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblAddress3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShimei2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblTel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblShimei1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.linNofusho4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.pnlNofusho1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.txtNofushoZeimokuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtNendo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.lblNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoZeimokuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoZeimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNofushoZeimushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNufushoSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.txtNofushoZeimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.lblZeimusyo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblNufushoSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.txtNofushoZeimushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor()
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtNofushoNofushoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho5.SuspendLayout()
        Me.pnlNofusho4.SuspendLayout()
        CType(Me.txtNofushoGokeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoEntaigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoRishigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoJukazeiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoKasanzeiZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoHonzeiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho2.SuspendLayout()
        CType(Me.txtNofushoZeimokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho3.SuspendLayout()
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShimei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlNofusho1.SuspendLayout()
        CType(Me.txtNofushoZeimokuNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNufushoSeiriNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoZeimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofushoZeimushoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 17
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance86.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance86
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 973
        '
        'lblKoteiGuide
        '
        Me.lblKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblKoteiGuide.BackColor = System.Drawing.SystemColors.Control
        Me.lblKoteiGuide.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoteiGuide.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKoteiGuide.Location = New System.Drawing.Point(3, 2)
        Me.lblKoteiGuide.Name = "lblKoteiGuide"
        Me.lblKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.lblKoteiGuide.TabIndex = 128
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Bold)
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(220, 21)
        Me.lblTitle.TabIndex = 978
        Me.lblTitle.Text = "法人税"
        '
        'pnlBase
        '
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.JalnorexLine33)
        Me.pnlBase.Controls.Add(Me.txtNofushoNofushoNumber)
        Me.pnlBase.Controls.Add(Me.JalnorexLabel1)
        Me.pnlBase.Controls.Add(Me.JalnorexLine32)
        Me.pnlBase.Controls.Add(Me.pnlNofusho5)
        Me.pnlBase.Controls.Add(Me.pnlNofusho4)
        Me.pnlBase.Controls.Add(Me.pnlNofusho2)
        Me.pnlBase.Controls.Add(Me.pnlNofusho3)
        Me.pnlBase.Controls.Add(Me.pnlNofusho1)
        Me.pnlBase.Controls.Add(Me.lblTitle)
        Me.pnlBase.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(835, 514)
        Me.pnlBase.TabIndex = 0
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine33.Location = New System.Drawing.Point(8, 98)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(88, 1)
        Me.JalnorexLine33.TabIndex = 1221
        Me.JalnorexLine33.TabStop = False
        '
        'txtNofushoNofushoNumber
        '
        Me.txtNofushoNofushoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoNofushoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoNofushoNumber.Format = "9"
        Me.txtNofushoNofushoNumber.HighlightText = True
        Me.txtNofushoNofushoNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNofushoNofushoNumber.Location = New System.Drawing.Point(17, 103)
        Me.txtNofushoNofushoNumber.MaxLength = 5
        Me.txtNofushoNofushoNumber.Name = "txtNofushoNofushoNumber"
        Me.txtNofushoNofushoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoNofushoNumber.Size = New System.Drawing.Size(71, 21)
        Me.txtNofushoNofushoNumber.TabIndex = 0
        Me.txtNofushoNofushoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNofushoNofushoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLabel1
        '
        Appearance87.BorderColor = System.Drawing.Color.Black
        Appearance87.TextHAlignAsString = "Center"
        Appearance87.TextVAlignAsString = "Middle"
        Me.JalnorexLabel1.Appearance = Appearance87
        Me.JalnorexLabel1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.JalnorexLabel1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.JalnorexLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLabel1.Location = New System.Drawing.Point(10, 81)
        Me.JalnorexLabel1.Name = "JalnorexLabel1"
        Me.JalnorexLabel1.Size = New System.Drawing.Size(84, 16)
        Me.JalnorexLabel1.TabIndex = 1218
        Me.JalnorexLabel1.Text = "納付書番号"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(8, 74)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(88, 54)
        Me.JalnorexLine32.TabIndex = 854
        Me.JalnorexLine32.TabStop = False
        '
        'pnlNofusho5
        '
        Me.pnlNofusho5.Controls.Add(Me.txtNofushoToNoki)
        Me.pnlNofusho5.Controls.Add(Me.txtNofushoFromNoki)
        Me.pnlNofusho5.Controls.Add(Me.optTyukan)
        Me.pnlNofusho5.Controls.Add(Me.optKakutei)
        Me.pnlNofusho5.Controls.Add(Me.optSyusei)
        Me.pnlNofusho5.Controls.Add(Me.optKosei)
        Me.pnlNofusho5.Controls.Add(Me.optKettei)
        Me.pnlNofusho5.Controls.Add(Me.optSonota)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine31)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine30)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine29)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine6)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine5)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine4)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine3)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine2)
        Me.pnlNofusho5.Controls.Add(Me.JalnorexLine1)
        Me.pnlNofusho5.Controls.Add(Me.lblNofushoToNoki)
        Me.pnlNofusho5.Controls.Add(Me.lblNofushoFromNoki)
        Me.pnlNofusho5.Controls.Add(Me.lblNofushoNoki1)
        Me.pnlNofusho5.Controls.Add(Me.linNofusho6)
        Me.pnlNofusho5.Location = New System.Drawing.Point(512, 352)
        Me.pnlNofusho5.Name = "pnlNofusho5"
        Me.pnlNofusho5.Size = New System.Drawing.Size(288, 107)
        Me.pnlNofusho5.TabIndex = 1216
        '
        'txtNofushoToNoki
        '
        Me.txtNofushoToNoki.Day = 0
        Me.txtNofushoToNoki.DefaultValue = New Date(CType(0, Long))
        Me.txtNofushoToNoki.Era = "譲位"
        Me.txtNofushoToNoki.EraNumber = 5
        Me.txtNofushoToNoki.EraRangeDate = New Date(CType(0, Long))
        Me.txtNofushoToNoki.EraSetting = True
        Me.txtNofushoToNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoToNoki.Location = New System.Drawing.Point(101, 30)
        Me.txtNofushoToNoki.Month = 0
        Me.txtNofushoToNoki.Name = "txtNofushoToNoki"
        Me.txtNofushoToNoki.Size = New System.Drawing.Size(181, 20)
        Me.txtNofushoToNoki.TabIndex = 18
        Me.txtNofushoToNoki.Value = New Date(CType(0, Long))
        Me.txtNofushoToNoki.Year = 0
        '
        'txtNofushoFromNoki
        '
        Me.txtNofushoFromNoki.Day = 0
        Me.txtNofushoFromNoki.DefaultValue = New Date(CType(0, Long))
        Me.txtNofushoFromNoki.Era = "譲位"
        Me.txtNofushoFromNoki.EraNumber = 5
        Me.txtNofushoFromNoki.EraRangeDate = New Date(CType(0, Long))
        Me.txtNofushoFromNoki.EraSetting = True
        Me.txtNofushoFromNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoFromNoki.Location = New System.Drawing.Point(101, 6)
        Me.txtNofushoFromNoki.Month = 0
        Me.txtNofushoFromNoki.Name = "txtNofushoFromNoki"
        Me.txtNofushoFromNoki.Size = New System.Drawing.Size(181, 20)
        Me.txtNofushoFromNoki.TabIndex = 17
        Me.txtNofushoFromNoki.Value = New Date(CType(0, Long))
        Me.txtNofushoFromNoki.Year = 0
        '
        'optTyukan
        '
        Me.optTyukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optTyukan.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optTyukan.Checked = True
        Me.optTyukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optTyukan.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optTyukan.Location = New System.Drawing.Point(12, 54)
        Me.optTyukan.Name = "optTyukan"
        Me.optTyukan.Size = New System.Drawing.Size(33, 46)
        Me.optTyukan.TabIndex = 19
        Me.optTyukan.TabStop = True
        Me.optTyukan.Text = "中間申告"
        Me.optTyukan.UseVisualStyleBackColor = False
        '
        'optKakutei
        '
        Me.optKakutei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKakutei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKakutei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKakutei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKakutei.Location = New System.Drawing.Point(57, 54)
        Me.optKakutei.Name = "optKakutei"
        Me.optKakutei.Size = New System.Drawing.Size(33, 46)
        Me.optKakutei.TabIndex = 19
        Me.optKakutei.Text = "確定申告"
        Me.optKakutei.UseVisualStyleBackColor = False
        '
        'optSyusei
        '
        Me.optSyusei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSyusei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optSyusei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSyusei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optSyusei.Location = New System.Drawing.Point(104, 54)
        Me.optSyusei.Name = "optSyusei"
        Me.optSyusei.Size = New System.Drawing.Size(33, 46)
        Me.optSyusei.TabIndex = 19
        Me.optSyusei.Text = "修正申告"
        Me.optSyusei.UseVisualStyleBackColor = False
        '
        'optKosei
        '
        Me.optKosei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKosei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKosei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKosei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKosei.Location = New System.Drawing.Point(147, 54)
        Me.optKosei.Name = "optKosei"
        Me.optKosei.Size = New System.Drawing.Size(33, 46)
        Me.optKosei.TabIndex = 19
        Me.optKosei.Text = "更正"
        Me.optKosei.UseVisualStyleBackColor = False
        '
        'optKettei
        '
        Me.optKettei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKettei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKettei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKettei.Location = New System.Drawing.Point(193, 54)
        Me.optKettei.Name = "optKettei"
        Me.optKettei.Size = New System.Drawing.Size(33, 46)
        Me.optKettei.TabIndex = 19
        Me.optKettei.Text = "決定"
        Me.optKettei.UseVisualStyleBackColor = False
        '
        'optSonota
        '
        Me.optSonota.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optSonota.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optSonota.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optSonota.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optSonota.Location = New System.Drawing.Point(236, 54)
        Me.optSonota.Name = "optSonota"
        Me.optSonota.Size = New System.Drawing.Size(46, 46)
        Me.optSonota.TabIndex = 19
        Me.optSonota.Text = "その他"
        Me.optSonota.UseVisualStyleBackColor = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine31.Location = New System.Drawing.Point(232, 53)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine31.TabIndex = 1224
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine30.Location = New System.Drawing.Point(184, 53)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine30.TabIndex = 1223
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine29.Location = New System.Drawing.Point(140, 53)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine29.TabIndex = 1222
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(96, 53)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine6.TabIndex = 1221
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(49, 53)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine5.TabIndex = 1220
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine4.Location = New System.Drawing.Point(57, 28)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(227, 1)
        Me.JalnorexLine4.TabIndex = 1219
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine3.Location = New System.Drawing.Point(99, 4)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine3.TabIndex = 1218
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine2.Location = New System.Drawing.Point(56, 4)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine2.TabIndex = 1217
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 52)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(280, 1)
        Me.JalnorexLine1.TabIndex = 1216
        Me.JalnorexLine1.TabStop = False
        '
        'lblNofushoToNoki
        '
        Appearance1.BorderColor = System.Drawing.Color.Black
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNofushoToNoki.Appearance = Appearance1
        Me.lblNofushoToNoki.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoToNoki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoToNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoToNoki.Location = New System.Drawing.Point(60, 28)
        Me.lblNofushoToNoki.Name = "lblNofushoToNoki"
        Me.lblNofushoToNoki.Size = New System.Drawing.Size(36, 25)
        Me.lblNofushoToNoki.TabIndex = 799
        Me.lblNofushoToNoki.Text = "(至)"
        '
        'lblNofushoFromNoki
        '
        Appearance2.BorderColor = System.Drawing.Color.Black
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNofushoFromNoki.Appearance = Appearance2
        Me.lblNofushoFromNoki.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoFromNoki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoFromNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoFromNoki.Location = New System.Drawing.Point(60, 4)
        Me.lblNofushoFromNoki.Name = "lblNofushoFromNoki"
        Me.lblNofushoFromNoki.Size = New System.Drawing.Size(36, 25)
        Me.lblNofushoFromNoki.TabIndex = 61
        Me.lblNofushoFromNoki.Text = "(自)"
        '
        'lblNofushoNoki1
        '
        Appearance3.BorderColor = System.Drawing.Color.Black
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNofushoNoki1.Appearance = Appearance3
        Me.lblNofushoNoki1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoNoki1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoNoki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoNoki1.Location = New System.Drawing.Point(4, 4)
        Me.lblNofushoNoki1.Name = "lblNofushoNoki1"
        Me.lblNofushoNoki1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNofushoNoki1.Size = New System.Drawing.Size(52, 49)
        Me.lblNofushoNoki1.TabIndex = 798
        Me.lblNofushoNoki1.Text = "納期等の区分"
        '
        'linNofusho6
        '
        Me.linNofusho6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.linNofusho6.LineWidth = 2
        Me.linNofusho6.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho6.Name = "linNofusho6"
        Me.linNofusho6.Size = New System.Drawing.Size(283, 102)
        Me.linNofusho6.TabIndex = 856
        Me.linNofusho6.TabStop = False
        '
        'pnlNofusho4
        '
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine22)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine27)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine26)
        Me.pnlNofusho4.Controls.Add(Me.optGaitouNashi)
        Me.pnlNofusho4.Controls.Add(Me.optFunofu)
        Me.pnlNofusho4.Controls.Add(Me.optMusinkoku)
        Me.pnlNofusho4.Controls.Add(Me.optKasyosinkoku)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine28)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine18)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine25)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine24)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine23)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine21)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine20)
        Me.pnlNofusho4.Controls.Add(Me.JalnorexLine19)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoGokeigaku)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoEntaigaku)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoRishigaku)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoJukazeiKingaku)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoKasanzeiZeigaku)
        Me.pnlNofusho4.Controls.Add(Me.txtNofushoHonzeiKingaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoKasanzeiZeigaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoHonzeiKingaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoJukazeiKingaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoKasanzeiGaitoKbn)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoRishigaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoEntaigaku)
        Me.pnlNofusho4.Controls.Add(Me.lblNofushoGokeigaku)
        Me.pnlNofusho4.Controls.Add(Me.linNofusho5)
        Me.pnlNofusho4.Location = New System.Drawing.Point(512, 152)
        Me.pnlNofusho4.Name = "pnlNofusho4"
        Me.pnlNofusho4.Size = New System.Drawing.Size(320, 192)
        Me.pnlNofusho4.TabIndex = 1215
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine22.Location = New System.Drawing.Point(4, 115)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine22.TabIndex = 1216
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine27.Location = New System.Drawing.Point(72, 71)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine27.TabIndex = 1221
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine26.Location = New System.Drawing.Point(40, 71)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine26.TabIndex = 1220
        Me.JalnorexLine26.TabStop = False
        '
        'optGaitouNashi
        '
        Me.optGaitouNashi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optGaitouNashi.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optGaitouNashi.Checked = True
        Me.optGaitouNashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGaitouNashi.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optGaitouNashi.Location = New System.Drawing.Point(8, 72)
        Me.optGaitouNashi.Name = "optGaitouNashi"
        Me.optGaitouNashi.Size = New System.Drawing.Size(33, 46)
        Me.optGaitouNashi.TabIndex = 13
        Me.optGaitouNashi.TabStop = True
        Me.optGaitouNashi.Text = "該当なし"
        Me.optGaitouNashi.UseVisualStyleBackColor = False
        '
        'optFunofu
        '
        Me.optFunofu.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optFunofu.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optFunofu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optFunofu.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optFunofu.Location = New System.Drawing.Point(42, 73)
        Me.optFunofu.Name = "optFunofu"
        Me.optFunofu.Size = New System.Drawing.Size(33, 46)
        Me.optFunofu.TabIndex = 13
        Me.optFunofu.TabStop = True
        Me.optFunofu.Text = "不納付"
        Me.optFunofu.UseVisualStyleBackColor = False
        '
        'optMusinkoku
        '
        Me.optMusinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optMusinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optMusinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMusinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optMusinkoku.Location = New System.Drawing.Point(72, 73)
        Me.optMusinkoku.Name = "optMusinkoku"
        Me.optMusinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optMusinkoku.TabIndex = 13
        Me.optMusinkoku.TabStop = True
        Me.optMusinkoku.Text = "無申告"
        Me.optMusinkoku.UseVisualStyleBackColor = False
        '
        'optKasyosinkoku
        '
        Me.optKasyosinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKasyosinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKasyosinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKasyosinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKasyosinkoku.Location = New System.Drawing.Point(110, 73)
        Me.optKasyosinkoku.Name = "optKasyosinkoku"
        Me.optKasyosinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optKasyosinkoku.TabIndex = 13
        Me.optKasyosinkoku.TabStop = True
        Me.optKasyosinkoku.Text = "過少申告"
        Me.optKasyosinkoku.UseVisualStyleBackColor = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine28.Location = New System.Drawing.Point(5, 163)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine28.TabIndex = 1223
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine18.Location = New System.Drawing.Point(5, 139)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine18.TabIndex = 1222
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine25.Location = New System.Drawing.Point(106, 71)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine25.TabIndex = 1219
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine24.Location = New System.Drawing.Point(144, 71)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine24.TabIndex = 1218
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine23.Location = New System.Drawing.Point(5, 70)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(140, 1)
        Me.JalnorexLine23.TabIndex = 1217
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine21.Location = New System.Drawing.Point(5, 52)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine21.TabIndex = 1215
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine20.Location = New System.Drawing.Point(4, 28)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine20.TabIndex = 1214
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine19.Location = New System.Drawing.Point(168, 4)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 185)
        Me.JalnorexLine19.TabIndex = 1212
        Me.JalnorexLine19.TabStop = False
        '
        'txtNofushoGokeigaku
        '
        Me.txtNofushoGokeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofushoGokeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoGokeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoGokeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "$", "", "-", "", "0", "")
        Me.txtNofushoGokeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoGokeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoGokeigaku.Location = New System.Drawing.Point(171, 165)
        Me.txtNofushoGokeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoGokeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoGokeigaku.Name = "txtNofushoGokeigaku"
        Me.txtNofushoGokeigaku.ReadOnly = True
        Me.txtNofushoGokeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoGokeigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoGokeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoGokeigaku.TabIndex = 1004
        Me.txtNofushoGokeigaku.TabStop = False
        Me.txtNofushoGokeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoGokeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoGokeigaku.Value = Nothing
        '
        'txtNofushoEntaigaku
        '
        Me.txtNofushoEntaigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoEntaigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoEntaigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoEntaigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoEntaigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoEntaigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoEntaigaku.Location = New System.Drawing.Point(171, 141)
        Me.txtNofushoEntaigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoEntaigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoEntaigaku.Name = "txtNofushoEntaigaku"
        Me.txtNofushoEntaigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoEntaigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoEntaigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoEntaigaku.TabIndex = 16
        Me.txtNofushoEntaigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoEntaigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoEntaigaku.Value = Nothing
        '
        'txtNofushoRishigaku
        '
        Me.txtNofushoRishigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoRishigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoRishigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoRishigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoRishigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoRishigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoRishigaku.Location = New System.Drawing.Point(171, 117)
        Me.txtNofushoRishigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoRishigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoRishigaku.Name = "txtNofushoRishigaku"
        Me.txtNofushoRishigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoRishigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoRishigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoRishigaku.TabIndex = 15
        Me.txtNofushoRishigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoRishigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoRishigaku.Value = Nothing
        '
        'txtNofushoJukazeiKingaku
        '
        Me.txtNofushoJukazeiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoJukazeiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoJukazeiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoJukazeiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoJukazeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoJukazeiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoJukazeiKingaku.Location = New System.Drawing.Point(171, 30)
        Me.txtNofushoJukazeiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoJukazeiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoJukazeiKingaku.Name = "txtNofushoJukazeiKingaku"
        Me.txtNofushoJukazeiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoJukazeiKingaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoJukazeiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoJukazeiKingaku.TabIndex = 12
        Me.txtNofushoJukazeiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoJukazeiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoJukazeiKingaku.Value = Nothing
        '
        'txtNofushoKasanzeiZeigaku
        '
        Me.txtNofushoKasanzeiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoKasanzeiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoKasanzeiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoKasanzeiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoKasanzeiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoKasanzeiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoKasanzeiZeigaku.Location = New System.Drawing.Point(171, 75)
        Me.txtNofushoKasanzeiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoKasanzeiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoKasanzeiZeigaku.Name = "txtNofushoKasanzeiZeigaku"
        Me.txtNofushoKasanzeiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoKasanzeiZeigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoKasanzeiZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoKasanzeiZeigaku.TabIndex = 14
        Me.txtNofushoKasanzeiZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoKasanzeiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoKasanzeiZeigaku.Value = Nothing
        '
        'txtNofushoHonzeiKingaku
        '
        Me.txtNofushoHonzeiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofushoHonzeiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofushoHonzeiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofushoHonzeiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofushoHonzeiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoHonzeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoHonzeiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofushoHonzeiKingaku.Location = New System.Drawing.Point(171, 6)
        Me.txtNofushoHonzeiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofushoHonzeiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofushoHonzeiKingaku.Name = "txtNofushoHonzeiKingaku"
        Me.txtNofushoHonzeiKingaku.ReadOnly = True
        Me.txtNofushoHonzeiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoHonzeiKingaku.Size = New System.Drawing.Size(140, 21)
        Me.txtNofushoHonzeiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoHonzeiKingaku.TabIndex = 11
        Me.txtNofushoHonzeiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNofushoHonzeiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofushoHonzeiKingaku.Value = Nothing
        '
        'lblNofushoKasanzeiZeigaku
        '
        Appearance88.BorderColor = System.Drawing.Color.Black
        Appearance88.TextHAlignAsString = "Left"
        Appearance88.TextVAlignAsString = "Middle"
        Me.lblNofushoKasanzeiZeigaku.Appearance = Appearance88
        Me.lblNofushoKasanzeiZeigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoKasanzeiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoKasanzeiZeigaku.Location = New System.Drawing.Point(148, 75)
        Me.lblNofushoKasanzeiZeigaku.Name = "lblNofushoKasanzeiZeigaku"
        Me.lblNofushoKasanzeiZeigaku.Size = New System.Drawing.Size(15, 35)
        Me.lblNofushoKasanzeiZeigaku.TabIndex = 69
        Me.lblNofushoKasanzeiZeigaku.Text = "加算税"
        '
        'lblNofushoHonzeiKingaku
        '
        Appearance89.BorderColor = System.Drawing.Color.Black
        Appearance89.TextHAlignAsString = "Center"
        Appearance89.TextVAlignAsString = "Middle"
        Me.lblNofushoHonzeiKingaku.Appearance = Appearance89
        Me.lblNofushoHonzeiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoHonzeiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoHonzeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoHonzeiKingaku.Location = New System.Drawing.Point(8, 4)
        Me.lblNofushoHonzeiKingaku.Name = "lblNofushoHonzeiKingaku"
        Me.lblNofushoHonzeiKingaku.Size = New System.Drawing.Size(160, 25)
        Me.lblNofushoHonzeiKingaku.TabIndex = 61
        Me.lblNofushoHonzeiKingaku.Text = "本　　税"
        '
        'lblNofushoJukazeiKingaku
        '
        Appearance6.BorderColor = System.Drawing.Color.Black
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblNofushoJukazeiKingaku.Appearance = Appearance6
        Me.lblNofushoJukazeiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoJukazeiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoJukazeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoJukazeiKingaku.Location = New System.Drawing.Point(8, 28)
        Me.lblNofushoJukazeiKingaku.Name = "lblNofushoJukazeiKingaku"
        Me.lblNofushoJukazeiKingaku.Size = New System.Drawing.Size(160, 25)
        Me.lblNofushoJukazeiKingaku.TabIndex = 7
        Me.lblNofushoJukazeiKingaku.Text = "重加算税"
        '
        'lblNofushoKasanzeiGaitoKbn
        '
        Appearance4.BorderColor = System.Drawing.Color.Black
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblNofushoKasanzeiGaitoKbn.Appearance = Appearance4
        Me.lblNofushoKasanzeiGaitoKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoKasanzeiGaitoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoKasanzeiGaitoKbn.Location = New System.Drawing.Point(32, 54)
        Me.lblNofushoKasanzeiGaitoKbn.Name = "lblNofushoKasanzeiGaitoKbn"
        Me.lblNofushoKasanzeiGaitoKbn.Size = New System.Drawing.Size(96, 16)
        Me.lblNofushoKasanzeiGaitoKbn.TabIndex = 18
        Me.lblNofushoKasanzeiGaitoKbn.Text = "該当項目に○印"
        '
        'lblNofushoRishigaku
        '
        Appearance5.BorderColor = System.Drawing.Color.Black
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblNofushoRishigaku.Appearance = Appearance5
        Me.lblNofushoRishigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoRishigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoRishigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoRishigaku.Location = New System.Drawing.Point(8, 116)
        Me.lblNofushoRishigaku.Name = "lblNofushoRishigaku"
        Me.lblNofushoRishigaku.Size = New System.Drawing.Size(160, 25)
        Me.lblNofushoRishigaku.TabIndex = 63
        Me.lblNofushoRishigaku.Text = "利子税"
        '
        'lblNofushoEntaigaku
        '
        Appearance7.BorderColor = System.Drawing.Color.Black
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblNofushoEntaigaku.Appearance = Appearance7
        Me.lblNofushoEntaigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoEntaigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoEntaigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoEntaigaku.Location = New System.Drawing.Point(8, 141)
        Me.lblNofushoEntaigaku.Name = "lblNofushoEntaigaku"
        Me.lblNofushoEntaigaku.Size = New System.Drawing.Size(160, 25)
        Me.lblNofushoEntaigaku.TabIndex = 843
        Me.lblNofushoEntaigaku.Text = "延滞税"
        '
        'lblNofushoGokeigaku
        '
        Appearance8.BorderColor = System.Drawing.Color.Black
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNofushoGokeigaku.Appearance = Appearance8
        Me.lblNofushoGokeigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoGokeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoGokeigaku.Location = New System.Drawing.Point(8, 167)
        Me.lblNofushoGokeigaku.Name = "lblNofushoGokeigaku"
        Me.lblNofushoGokeigaku.Size = New System.Drawing.Size(160, 20)
        Me.lblNofushoGokeigaku.TabIndex = 846
        Me.lblNofushoGokeigaku.Text = "合計額"
        '
        'linNofusho5
        '
        Me.linNofusho5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.linNofusho5.LineWidth = 2
        Me.linNofusho5.Location = New System.Drawing.Point(3, 2)
        Me.linNofusho5.Name = "linNofusho5"
        Me.linNofusho5.Size = New System.Drawing.Size(311, 187)
        Me.linNofusho5.TabIndex = 855
        Me.linNofusho5.TabStop = False
        '
        'pnlNofusho2
        '
        Me.pnlNofusho2.Controls.Add(Me.JalnorexLine14)
        Me.pnlNofusho2.Controls.Add(Me.lblNofushoZeimokuName)
        Me.pnlNofusho2.Controls.Add(Me.txtNofushoZeimokuName)
        Me.pnlNofusho2.Controls.Add(Me.lblZei)
        Me.pnlNofusho2.Controls.Add(Me.JalnorexLine13)
        Me.pnlNofusho2.Location = New System.Drawing.Point(8, 152)
        Me.pnlNofusho2.Name = "pnlNofusho2"
        Me.pnlNofusho2.Size = New System.Drawing.Size(248, 32)
        Me.pnlNofusho2.TabIndex = 1213
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine14.Location = New System.Drawing.Point(38, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 27)
        Me.JalnorexLine14.TabIndex = 1216
        Me.JalnorexLine14.TabStop = False
        '
        'lblNofushoZeimokuName
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblNofushoZeimokuName.Appearance = Appearance9
        Me.lblNofushoZeimokuName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofushoZeimokuName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblNofushoZeimokuName.Location = New System.Drawing.Point(2, 6)
        Me.lblNofushoZeimokuName.Name = "lblNofushoZeimokuName"
        Me.lblNofushoZeimokuName.Size = New System.Drawing.Size(36, 20)
        Me.lblNofushoZeimokuName.TabIndex = 1208
        Me.lblNofushoZeimokuName.Text = "税目"
        '
        'txtNofushoZeimokuName
        '
        Me.txtNofushoZeimokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoZeimokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoZeimokuName.HighlightText = True
        Me.txtNofushoZeimokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNofushoZeimokuName.Location = New System.Drawing.Point(42, 4)
        Me.txtNofushoZeimokuName.MaxLength = 24
        Me.txtNofushoZeimokuName.Name = "txtNofushoZeimokuName"
        Me.txtNofushoZeimokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoZeimokuName.Size = New System.Drawing.Size(182, 21)
        Me.txtNofushoZeimokuName.TabIndex = 5
        Me.txtNofushoZeimokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNofushoZeimokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZei
        '
        Appearance11.BorderColor = System.Drawing.Color.Black
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblZei.Appearance = Appearance11
        Me.lblZei.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZei.Location = New System.Drawing.Point(226, 7)
        Me.lblZei.Name = "lblZei"
        Me.lblZei.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblZei.Size = New System.Drawing.Size(16, 18)
        Me.lblZei.TabIndex = 1220
        Me.lblZei.Text = "税"
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(246, 29)
        Me.JalnorexLine13.TabIndex = 1215
        Me.JalnorexLine13.TabStop = False
        '
        'pnlNofusho3
        '
        Me.pnlNofusho3.Controls.Add(Me.txtTel)
        Me.pnlNofusho3.Controls.Add(Me.txtAddress2)
        Me.pnlNofusho3.Controls.Add(Me.txtAddress1)
        Me.pnlNofusho3.Controls.Add(Me.txtShimei)
        Me.pnlNofusho3.Controls.Add(Me.JalnorexLine17)
        Me.pnlNofusho3.Controls.Add(Me.lblShimeiDono)
        Me.pnlNofusho3.Controls.Add(Me.JalnorexLine15)
        Me.pnlNofusho3.Controls.Add(Me.lblShimei4)
        Me.pnlNofusho3.Controls.Add(Me.lblShimei3)
        Me.pnlNofusho3.Controls.Add(Me.JalnorexLine16)
        Me.pnlNofusho3.Controls.Add(Me.lblAddress4)
        Me.pnlNofusho3.Controls.Add(Me.lblAddress3)
        Me.pnlNofusho3.Controls.Add(Me.lblFurigana)
        Me.pnlNofusho3.Controls.Add(Me.lblShimei2)
        Me.pnlNofusho3.Controls.Add(Me.lblAddress2)
        Me.pnlNofusho3.Controls.Add(Me.txtFurigana)
        Me.pnlNofusho3.Controls.Add(Me.lblTel)
        Me.pnlNofusho3.Controls.Add(Me.lblShimei1)
        Me.pnlNofusho3.Controls.Add(Me.lblAddress1)
        Me.pnlNofusho3.Controls.Add(Me.linNofusho4)
        Me.pnlNofusho3.Location = New System.Drawing.Point(6, 208)
        Me.pnlNofusho3.Name = "pnlNofusho3"
        Me.pnlNofusho3.Size = New System.Drawing.Size(394, 216)
        Me.pnlNofusho3.TabIndex = 1214
        '
        'txtTel
        '
        Me.txtTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtTel.IsOverWrite = False
        Me.txtTel.Location = New System.Drawing.Point(233, 7)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(153, 21)
        Me.txtTel.TabIndex = 6
        Me.txtTel.Tel = ""
        Me.txtTel.Tel1 = ""
        Me.txtTel.Tel2 = ""
        Me.txtTel.Tel3 = ""
        Me.txtTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtTel.Value = ""
        '
        'txtAddress2
        '
        Me.txtAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress2.HighlightText = True
        Me.txtAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress2.Location = New System.Drawing.Point(55, 52)
        Me.txtAddress2.MaxLength = 40
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.ReadOnly = True
        Me.txtAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAddress2.Size = New System.Drawing.Size(331, 22)
        Me.txtAddress2.TabIndex = 8
        Me.txtAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtAddress1
        '
        Me.txtAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress1.HighlightText = True
        Me.txtAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress1.Location = New System.Drawing.Point(55, 31)
        Me.txtAddress1.MaxLength = 40
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.ReadOnly = True
        Me.txtAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtAddress1.Size = New System.Drawing.Size(331, 22)
        Me.txtAddress1.TabIndex = 7
        Me.txtAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtShimei
        '
        Me.txtShimei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShimei.HighlightText = True
        Me.txtShimei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShimei.Location = New System.Drawing.Point(54, 89)
        Me.txtShimei.MaxLength = 40
        Me.txtShimei.Name = "txtShimei"
        Me.txtShimei.ReadOnly = True
        Me.txtShimei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShimei.Size = New System.Drawing.Size(331, 24)
        Me.txtShimei.TabIndex = 9
        Me.txtShimei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtShimei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine17.Location = New System.Drawing.Point(49, 4)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine17.TabIndex = 1220
        Me.JalnorexLine17.TabStop = False
        '
        'lblShimeiDono
        '
        Appearance84.BorderColor = System.Drawing.Color.Black
        Appearance84.TextHAlignAsString = "Center"
        Appearance84.TextVAlignAsString = "Middle"
        Me.lblShimeiDono.Appearance = Appearance84
        Me.lblShimeiDono.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblShimeiDono.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShimeiDono.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimeiDono.Location = New System.Drawing.Point(312, 120)
        Me.lblShimeiDono.Name = "lblShimeiDono"
        Me.lblShimeiDono.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimeiDono.Size = New System.Drawing.Size(72, 18)
        Me.lblShimeiDono.TabIndex = 1219
        Me.lblShimeiDono.Text = "様(御中)"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine15.Location = New System.Drawing.Point(3, 144)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine15.TabIndex = 1218
        Me.JalnorexLine15.TabStop = False
        '
        'lblShimei4
        '
        Me.lblShimei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShimei4.IsVertical = True
        Me.lblShimei4.Location = New System.Drawing.Point(10, 131)
        Me.lblShimei4.Name = "lblShimei4"
        Me.lblShimei4.Size = New System.Drawing.Size(24, 16)
        Me.lblShimei4.TabIndex = 1217
        Me.lblShimei4.TabStop = False
        Me.lblShimei4.Text = ")"
        Me.lblShimei4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblShimei3
        '
        Me.lblShimei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblShimei3.IsVertical = True
        Me.lblShimei3.Location = New System.Drawing.Point(10, 78)
        Me.lblShimei3.Name = "lblShimei3"
        Me.lblShimei3.Size = New System.Drawing.Size(24, 16)
        Me.lblShimei3.TabIndex = 1216
        Me.lblShimei3.TabStop = False
        Me.lblShimei3.Text = "("
        Me.lblShimei3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine16.Location = New System.Drawing.Point(4, 75)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine16.TabIndex = 1215
        Me.JalnorexLine16.TabStop = False
        '
        'lblAddress4
        '
        Me.lblAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAddress4.IsVertical = True
        Me.lblAddress4.Location = New System.Drawing.Point(10, 61)
        Me.lblAddress4.Name = "lblAddress4"
        Me.lblAddress4.Size = New System.Drawing.Size(24, 16)
        Me.lblAddress4.TabIndex = 1028
        Me.lblAddress4.TabStop = False
        Me.lblAddress4.Text = ")"
        Me.lblAddress4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblAddress3
        '
        Me.lblAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblAddress3.IsVertical = True
        Me.lblAddress3.Location = New System.Drawing.Point(10, 8)
        Me.lblAddress3.Name = "lblAddress3"
        Me.lblAddress3.Size = New System.Drawing.Size(24, 16)
        Me.lblAddress3.TabIndex = 1027
        Me.lblAddress3.TabStop = False
        Me.lblAddress3.Text = "("
        Me.lblAddress3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblFurigana
        '
        Me.lblFurigana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFurigana.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblFurigana.Location = New System.Drawing.Point(18, 147)
        Me.lblFurigana.Name = "lblFurigana"
        Me.lblFurigana.Size = New System.Drawing.Size(16, 58)
        Me.lblFurigana.TabIndex = 1014
        Me.lblFurigana.Text = "フリガナ"
        '
        'lblShimei2
        '
        Me.lblShimei2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShimei2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblShimei2.Location = New System.Drawing.Point(8, 86)
        Me.lblShimei2.Name = "lblShimei2"
        Me.lblShimei2.Size = New System.Drawing.Size(24, 48)
        Me.lblShimei2.TabIndex = 1026
        Me.lblShimei2.Text = "法人名"
        '
        'lblAddress2
        '
        Me.lblAddress2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAddress2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblAddress2.Location = New System.Drawing.Point(8, 17)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(24, 48)
        Me.lblAddress2.TabIndex = 1013
        Me.lblAddress2.Text = "所在地"
        '
        'txtFurigana
        '
        Me.txtFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFurigana.HighlightText = True
        Me.txtFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtFurigana.Location = New System.Drawing.Point(54, 168)
        Me.txtFurigana.MaxLength = 40
        Me.txtFurigana.Name = "txtFurigana"
        Me.txtFurigana.ReadOnly = True
        Me.txtFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFurigana.Size = New System.Drawing.Size(331, 20)
        Me.txtFurigana.TabIndex = 10
        Me.txtFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTel
        '
        Appearance10.BorderColor = System.Drawing.Color.Black
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTel.Appearance = Appearance10
        Me.lblTel.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTel.Location = New System.Drawing.Point(153, 9)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(83, 16)
        Me.lblTel.TabIndex = 844
        Me.lblTel.Text = "電話番号："
        '
        'lblShimei1
        '
        Appearance12.BorderColor = System.Drawing.Color.Black
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblShimei1.Appearance = Appearance12
        Me.lblShimei1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblShimei1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShimei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShimei1.Location = New System.Drawing.Point(24, 86)
        Me.lblShimei1.Name = "lblShimei1"
        Me.lblShimei1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblShimei1.Size = New System.Drawing.Size(30, 44)
        Me.lblShimei1.TabIndex = 800
        Me.lblShimei1.Text = "氏名"
        '
        'lblAddress1
        '
        Appearance85.BorderColor = System.Drawing.Color.Black
        Appearance85.TextHAlignAsString = "Center"
        Appearance85.TextVAlignAsString = "Middle"
        Me.lblAddress1.Appearance = Appearance85
        Me.lblAddress1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblAddress1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress1.Location = New System.Drawing.Point(24, 15)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblAddress1.Size = New System.Drawing.Size(30, 44)
        Me.lblAddress1.TabIndex = 798
        Me.lblAddress1.Text = "住所"
        '
        'linNofusho4
        '
        Me.linNofusho4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.linNofusho4.LineWidth = 2
        Me.linNofusho4.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho4.Name = "linNofusho4"
        Me.linNofusho4.Size = New System.Drawing.Size(390, 209)
        Me.linNofusho4.TabIndex = 855
        Me.linNofusho4.TabStop = False
        '
        'pnlNofusho1
        '
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine12)
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine11)
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine10)
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine9)
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine7)
        Me.pnlNofusho1.Controls.Add(Me.txtNofushoZeimokuNumber)
        Me.pnlNofusho1.Controls.Add(Me.txtNendo)
        Me.pnlNofusho1.Controls.Add(Me.lblNendo)
        Me.pnlNofusho1.Controls.Add(Me.lblNofushoZeimokuNumber)
        Me.pnlNofusho1.Controls.Add(Me.lblNofushoZeimushoName)
        Me.pnlNofusho1.Controls.Add(Me.lblNofushoZeimushoNumber)
        Me.pnlNofusho1.Controls.Add(Me.txtNufushoSeiriNumber)
        Me.pnlNofusho1.Controls.Add(Me.txtNofushoZeimushoName)
        Me.pnlNofusho1.Controls.Add(Me.lblZeimusyo)
        Me.pnlNofusho1.Controls.Add(Me.lblNufushoSeiriNumber)
        Me.pnlNofusho1.Controls.Add(Me.txtNofushoZeimushoNumber)
        Me.pnlNofusho1.Controls.Add(Me.JalnorexLine8)
        Me.pnlNofusho1.Location = New System.Drawing.Point(120, 72)
        Me.pnlNofusho1.Name = "pnlNofusho1"
        Me.pnlNofusho1.Size = New System.Drawing.Size(504, 58)
        Me.pnlNofusho1.TabIndex = 1212
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashLine
        Me.JalnorexLine12.Location = New System.Drawing.Point(3, 25)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(496, 1)
        Me.JalnorexLine12.TabIndex = 1213
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine11.Location = New System.Drawing.Point(418, 3)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine11.TabIndex = 1213
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine10.Location = New System.Drawing.Point(336, 3)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine10.TabIndex = 1212
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine9.Location = New System.Drawing.Point(121, 3)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine9.TabIndex = 1211
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DashDotLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(47, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine7.TabIndex = 1210
        Me.JalnorexLine7.TabStop = False
        '
        'txtNofushoZeimokuNumber
        '
        Me.txtNofushoZeimokuNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoZeimokuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoZeimokuNumber.Format = "9"
        Me.txtNofushoZeimokuNumber.HighlightText = True
        Me.txtNofushoZeimokuNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNofushoZeimokuNumber.Location = New System.Drawing.Point(51, 30)
        Me.txtNofushoZeimokuNumber.MaxLength = 3
        Me.txtNofushoZeimokuNumber.Name = "txtNofushoZeimokuNumber"
        Me.txtNofushoZeimokuNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoZeimokuNumber.Size = New System.Drawing.Size(68, 21)
        Me.txtNofushoZeimokuNumber.TabIndex = 1
        Me.txtNofushoZeimokuNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNofushoZeimokuNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNendo
        '
        Me.txtNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNendo.DisabledBackColor = System.Drawing.SystemColors.ControlDark
        Me.txtNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendo.HighlightText = True
        Me.txtNendo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNendo.Location = New System.Drawing.Point(8, 30)
        Me.txtNendo.MaxLength = 2
        Me.txtNendo.Name = "txtNendo"
        Me.txtNendo.ReadOnly = True
        Me.txtNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNendo.Size = New System.Drawing.Size(36, 21)
        Me.txtNendo.TabIndex = 989
        Me.txtNendo.TabStop = False
        Me.txtNendo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblNendo
        '
        AppearanceRep15.BorderColor = System.Drawing.Color.Black
        AppearanceRep15.TextHAlignAsString = "Center"
        AppearanceRep15.TextVAlignAsString = "Middle"
        Me.lblNendo.Appearance = AppearanceRep15
        Me.lblNendo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNendo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNendo.Location = New System.Drawing.Point(4, 4)
        Me.lblNendo.Name = "lblNendo"
        Me.lblNendo.Size = New System.Drawing.Size(40, 25)
        Me.lblNendo.TabIndex = 61
        Me.lblNendo.Text = "年度"
        '
        'lblNofushoZeimokuNumber
        '
        AppearanceRep1.BorderColor = System.Drawing.Color.Black
        AppearanceRep1.TextHAlignAsString = "Center"
        AppearanceRep1.TextVAlignAsString = "Middle"
        Me.lblNofushoZeimokuNumber.Appearance = AppearanceRep1
        Me.lblNofushoZeimokuNumber.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofushoZeimokuNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofushoZeimokuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofushoZeimokuNumber.Location = New System.Drawing.Point(51, 4)
        Me.lblNofushoZeimokuNumber.Name = "lblNofushoZeimokuNumber"
        Me.lblNofushoZeimokuNumber.Size = New System.Drawing.Size(70, 25)
        Me.lblNofushoZeimokuNumber.TabIndex = 63
        Me.lblNofushoZeimokuNumber.Text = "税目番号"
        '
        'lblNofushoZeimushoName
        '
        AppearanceRep4.TextHAlignAsString = "Center"
        AppearanceRep4.TextVAlignAsString = "Middle"
        Me.lblNofushoZeimushoName.Appearance = AppearanceRep4
        Me.lblNofushoZeimushoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofushoZeimushoName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblNofushoZeimushoName.JustifyFull = True
        Me.lblNofushoZeimushoName.Location = New System.Drawing.Point(139, 4)
        Me.lblNofushoZeimushoName.Name = "lblNofushoZeimushoName"
        Me.lblNofushoZeimushoName.Size = New System.Drawing.Size(136, 25)
        Me.lblNofushoZeimushoName.TabIndex = 1008
        Me.lblNofushoZeimushoName.Text = "税務署名"
        '
        'lblNofushoZeimushoNumber
        '
        AppearanceRep2.TextHAlignAsString = "Center"
        AppearanceRep2.TextVAlignAsString = "Middle"
        Me.lblNofushoZeimushoNumber.Appearance = AppearanceRep2
        Me.lblNofushoZeimushoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNofushoZeimushoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblNofushoZeimushoNumber.Location = New System.Drawing.Point(336, 4)
        Me.lblNofushoZeimushoNumber.Name = "lblNofushoZeimushoNumber"
        Me.lblNofushoZeimushoNumber.Size = New System.Drawing.Size(81, 25)
        Me.lblNofushoZeimushoNumber.TabIndex = 1009
        Me.lblNofushoZeimushoNumber.Text = "税務署番号"
        '
        'txtNufushoSeiriNumber
        '
        Me.txtNufushoSeiriNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNufushoSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNufushoSeiriNumber.HighlightText = True
        Me.txtNufushoSeiriNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNufushoSeiriNumber.Location = New System.Drawing.Point(423, 30)
        Me.txtNufushoSeiriNumber.MaxLength = 8
        Me.txtNufushoSeiriNumber.Name = "txtNufushoSeiriNumber"
        Me.txtNufushoSeiriNumber.ReadOnly = True
        Me.txtNufushoSeiriNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNufushoSeiriNumber.Size = New System.Drawing.Size(72, 21)
        Me.txtNufushoSeiriNumber.TabIndex = 4
        Me.txtNufushoSeiriNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNufushoSeiriNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNofushoZeimushoName
        '
        Me.txtNofushoZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoZeimushoName.HighlightText = True
        Me.txtNofushoZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNofushoZeimushoName.Location = New System.Drawing.Point(124, 30)
        Me.txtNofushoZeimushoName.MaxLength = 20
        Me.txtNofushoZeimushoName.Name = "txtNofushoZeimushoName"
        Me.txtNofushoZeimushoName.ReadOnly = True
        Me.txtNofushoZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoZeimushoName.Size = New System.Drawing.Size(168, 21)
        Me.txtNofushoZeimushoName.TabIndex = 2
        Me.txtNofushoZeimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNofushoZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeimusyo
        '
        Appearance90.BorderColor = System.Drawing.Color.Black
        Appearance90.TextHAlignAsString = "Left"
        Appearance90.TextVAlignAsString = "Middle"
        Me.lblZeimusyo.Appearance = Appearance90
        Me.lblZeimusyo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZeimusyo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeimusyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusyo.Location = New System.Drawing.Point(293, 35)
        Me.lblZeimusyo.Name = "lblZeimusyo"
        Me.lblZeimusyo.Size = New System.Drawing.Size(46, 16)
        Me.lblZeimusyo.TabIndex = 446
        Me.lblZeimusyo.Text = "税務署"
        '
        'lblNufushoSeiriNumber
        '
        Appearance91.TextHAlignAsString = "Center"
        Appearance91.TextVAlignAsString = "Middle"
        Me.lblNufushoSeiriNumber.Appearance = Appearance91
        Me.lblNufushoSeiriNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNufushoSeiriNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblNufushoSeiriNumber.JustifyFull = True
        Me.lblNufushoSeiriNumber.Location = New System.Drawing.Point(429, 4)
        Me.lblNufushoSeiriNumber.Name = "lblNufushoSeiriNumber"
        Me.lblNufushoSeiriNumber.Size = New System.Drawing.Size(66, 25)
        Me.lblNufushoSeiriNumber.TabIndex = 1010
        Me.lblNufushoSeiriNumber.Text = "整理番号"
        '
        'txtNofushoZeimushoNumber
        '
        Me.txtNofushoZeimushoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNofushoZeimushoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofushoZeimushoNumber.Format = "9"
        Me.txtNofushoZeimushoNumber.HighlightText = True
        Me.txtNofushoZeimushoNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtNofushoZeimushoNumber.Location = New System.Drawing.Point(342, 30)
        Me.txtNofushoZeimushoNumber.MaxLength = 8
        Me.txtNofushoZeimushoNumber.Name = "txtNofushoZeimushoNumber"
        Me.txtNofushoZeimushoNumber.ReadOnly = True
        Me.txtNofushoZeimushoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofushoZeimushoNumber.Size = New System.Drawing.Size(72, 21)
        Me.txtNofushoZeimushoNumber.TabIndex = 3
        Me.txtNofushoZeimushoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNofushoZeimushoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Rectangle
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(499, 53)
        Me.JalnorexLine8.TabIndex = 855
        Me.JalnorexLine8.TabStop = False
        '
        'frmHtsNofushoDofukenInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsNofushoDofukenInput"
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtNofushoNofushoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho5.ResumeLayout(False)
        Me.pnlNofusho4.ResumeLayout(False)
        CType(Me.txtNofushoGokeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoEntaigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoRishigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoJukazeiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoKasanzeiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoHonzeiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho2.ResumeLayout(False)
        CType(Me.txtNofushoZeimokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho3.ResumeLayout(False)
        CType(Me.txtAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShimei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlNofusho1.ResumeLayout(False)
        CType(Me.txtNofushoZeimokuNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNufushoSeiriNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofushoZeimushoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
