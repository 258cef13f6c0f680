Partial Class frmHtsNofushoChihoHojinZeiInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine33 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChihoNofushoNofushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblChihoNofushoNofushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine32 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlChihoNofusho5 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtChihoNofushoToNoki = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
        Me.txtChihoNofushoFromNoki = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor2
        Me.optChukan = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKakutei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optShusei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKosei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKettei = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optSonota = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine31 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine30 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine29 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChihoNofushoToNoki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoFromNoki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblNofuShinkokuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linNofusho6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlChihoNofusho4 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine22 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine27 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine26 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.optGaitoNashi = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optFunofu = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optMushinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.optKashoshinkoku = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.JalnorexLine28 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine18 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine25 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine24 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine23 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine21 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine20 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine19 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChihoNofushoGokeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChihoNofushoEntaigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChihoNofushoRishigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChihoNofushoJukazeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChihoNofushoKasanzeiZeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtChihoNofushoHonzeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.lblKasanzei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoHonzeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoJukazeiKingaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKasanzeiGaitoKbn = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoRishigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoEntaigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoGokeigaku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linNofusho5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlChihoNofusho2 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine14 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChihoNofushoZeimokuName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoNofushoZeimokuName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblZei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine13 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlChihoNofusho3 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.txtChihoNofushoTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
        Me.txtChihoNofushoAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.txtChihoNofushoAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.txtChihoNofushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine17 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblKeisho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.JalnorexLine15 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChihoNofushoName4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoNofushoName3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexLine16 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.lblChihoNofushoAddress4 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoNofushoAddress3 = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.lblChihoNofushoFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoName2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoAddress2 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoNofushoFurigana = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblChihoNofushoTel = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoName1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoAddress1 = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.linNofusho4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlChihoNofusho1 = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine12 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine11 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.JalnorexLine7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtChihoNofushoZeimokuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtNendo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblNendo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoZeimokuNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoZeimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoZeimushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoNofushoSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.txtChihoNofushoZeimushoName = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.lblZeimusho = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblChihoNofushoSeiriNumber = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtChihoNofushoZeimushoNumber = New Jalnorex.Pap05.Framework.UI.JalnorexResultTextEditor
        Me.JalnorexLine8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtChihoNofushoNofushoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChihoNofusho5.SuspendLayout()
        Me.pnlChihoNofusho4.SuspendLayout()
        CType(Me.txtChihoNofushoGokeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoEntaigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoRishigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoJukazeiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoKasanzeiZeigaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoHonzeiKingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChihoNofusho2.SuspendLayout()
        CType(Me.txtChihoNofushoZeimokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChihoNofusho3.SuspendLayout()
        CType(Me.txtChihoNofushoAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoFurigana, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlChihoNofusho1.SuspendLayout()
        CType(Me.txtChihoNofushoZeimokuNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoSeiriNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoZeimushoName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChihoNofushoZeimushoNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 17
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        appearance63.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = appearance63
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.gpbKoteiGuide.TabIndex = 973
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
        Me.lblTitle.Text = "地方法人税"
        '
        'pnlBase
        '
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.JalnorexLine33)
        Me.pnlBase.Controls.Add(Me.txtChihoNofushoNofushoNumber)
        Me.pnlBase.Controls.Add(Me.lblChihoNofushoNofushoNumber)
        Me.pnlBase.Controls.Add(Me.JalnorexLine32)
        Me.pnlBase.Controls.Add(Me.pnlChihoNofusho5)
        Me.pnlBase.Controls.Add(Me.pnlChihoNofusho4)
        Me.pnlBase.Controls.Add(Me.pnlChihoNofusho2)
        Me.pnlBase.Controls.Add(Me.pnlChihoNofusho3)
        Me.pnlBase.Controls.Add(Me.pnlChihoNofusho1)
        Me.pnlBase.Controls.Add(Me.lblTitle)
        Me.pnlBase.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(835, 514)
        Me.pnlBase.TabIndex = 0
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine33.Location = New System.Drawing.Point(8, 98)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(88, 1)
        Me.JalnorexLine33.TabIndex = 1221
        Me.JalnorexLine33.TabStop = False
        '
        'txtChihoNofushoNofushoNumber
        '
        Me.txtChihoNofushoNofushoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoNofushoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoNofushoNumber.Format = "9"
        Me.txtChihoNofushoNofushoNumber.HighlightText = True
        Me.txtChihoNofushoNofushoNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtChihoNofushoNofushoNumber.Location = New System.Drawing.Point(17, 103)
        Me.txtChihoNofushoNofushoNumber.MaxLength = 5
        Me.txtChihoNofushoNofushoNumber.Name = "txtChihoNofushoNofushoNumber"
        Me.txtChihoNofushoNofushoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoNofushoNumber.Size = New System.Drawing.Size(71, 21)
        Me.txtChihoNofushoNofushoNumber.TabIndex = 0
        Me.txtChihoNofushoNofushoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoNofushoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChihoNofushoNofushoNumber
        '
        appearance57.BorderColor = System.Drawing.Color.Black
        appearance57.TextHAlignAsString = "Center"
        appearance57.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoNofushoNumber.Appearance = appearance57
        Me.lblChihoNofushoNofushoNumber.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoNofushoNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoNofushoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoNofushoNumber.Location = New System.Drawing.Point(10, 81)
        Me.lblChihoNofushoNofushoNumber.Name = "lblChihoNofushoNofushoNumber"
        Me.lblChihoNofushoNofushoNumber.Size = New System.Drawing.Size(84, 16)
        Me.lblChihoNofushoNofushoNumber.TabIndex = 1218
        Me.lblChihoNofushoNofushoNumber.Text = "納付書番号"
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine32.LineWidth = 2
        Me.JalnorexLine32.Location = New System.Drawing.Point(8, 74)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(88, 54)
        Me.JalnorexLine32.TabIndex = 854
        Me.JalnorexLine32.TabStop = False
        '
        'pnlChihoNofusho5
        '
        Me.pnlChihoNofusho5.Controls.Add(Me.txtChihoNofushoToNoki)
        Me.pnlChihoNofusho5.Controls.Add(Me.txtChihoNofushoFromNoki)
        Me.pnlChihoNofusho5.Controls.Add(Me.optChukan)
        Me.pnlChihoNofusho5.Controls.Add(Me.optKakutei)
        Me.pnlChihoNofusho5.Controls.Add(Me.optShusei)
        Me.pnlChihoNofusho5.Controls.Add(Me.optKosei)
        Me.pnlChihoNofusho5.Controls.Add(Me.optKettei)
        Me.pnlChihoNofusho5.Controls.Add(Me.optSonota)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine31)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine30)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine29)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine6)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine5)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine4)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine3)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine2)
        Me.pnlChihoNofusho5.Controls.Add(Me.JalnorexLine1)
        Me.pnlChihoNofusho5.Controls.Add(Me.lblChihoNofushoToNoki)
        Me.pnlChihoNofusho5.Controls.Add(Me.lblChihoNofushoFromNoki)
        Me.pnlChihoNofusho5.Controls.Add(Me.lblNofuShinkokuKbn)
        Me.pnlChihoNofusho5.Controls.Add(Me.linNofusho6)
        Me.pnlChihoNofusho5.Location = New System.Drawing.Point(512, 352)
        Me.pnlChihoNofusho5.Name = "pnlChihoNofusho5"
        Me.pnlChihoNofusho5.Size = New System.Drawing.Size(288, 107)
        Me.pnlChihoNofusho5.TabIndex = 1216
        '
        'txtChihoNofushoToNoki
        '
        Me.txtChihoNofushoToNoki.Day = 0
        Me.txtChihoNofushoToNoki.DefaultValue = New Date(CType(0, Long))
        Me.txtChihoNofushoToNoki.Era = "譲位"
        Me.txtChihoNofushoToNoki.EraNumber = 5
        Me.txtChihoNofushoToNoki.EraRangeDate = New Date(CType(0, Long))
        Me.txtChihoNofushoToNoki.EraSetting = True
        Me.txtChihoNofushoToNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoToNoki.Location = New System.Drawing.Point(101, 30)
        Me.txtChihoNofushoToNoki.Month = 0
        Me.txtChihoNofushoToNoki.Name = "txtChihoNofushoToNoki"
        Me.txtChihoNofushoToNoki.Size = New System.Drawing.Size(181, 20)
        Me.txtChihoNofushoToNoki.TabIndex = 18
        Me.txtChihoNofushoToNoki.Value = New Date(CType(0, Long))
        Me.txtChihoNofushoToNoki.Year = 0
        '
        'txtChihoNofushoFromNoki
        '
        Me.txtChihoNofushoFromNoki.Day = 0
        Me.txtChihoNofushoFromNoki.DefaultValue = New Date(CType(0, Long))
        Me.txtChihoNofushoFromNoki.Era = "譲位"
        Me.txtChihoNofushoFromNoki.EraNumber = 5
        Me.txtChihoNofushoFromNoki.EraRangeDate = New Date(CType(0, Long))
        Me.txtChihoNofushoFromNoki.EraSetting = True
        Me.txtChihoNofushoFromNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoFromNoki.Location = New System.Drawing.Point(101, 6)
        Me.txtChihoNofushoFromNoki.Month = 0
        Me.txtChihoNofushoFromNoki.Name = "txtChihoNofushoFromNoki"
        Me.txtChihoNofushoFromNoki.Size = New System.Drawing.Size(181, 20)
        Me.txtChihoNofushoFromNoki.TabIndex = 17
        Me.txtChihoNofushoFromNoki.Value = New Date(CType(0, Long))
        Me.txtChihoNofushoFromNoki.Year = 0
        '
        'optChukan
        '
        Me.optChukan.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optChukan.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optChukan.Checked = True
        Me.optChukan.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optChukan.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optChukan.Location = New System.Drawing.Point(12, 54)
        Me.optChukan.Name = "optChukan"
        Me.optChukan.Size = New System.Drawing.Size(33, 46)
        Me.optChukan.TabIndex = 19
        Me.optChukan.TabStop = True
        Me.optChukan.Text = "中間申告"
        Me.optChukan.UseVisualStyleBackColor = False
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
        'optShusei
        '
        Me.optShusei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optShusei.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optShusei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optShusei.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optShusei.Location = New System.Drawing.Point(104, 54)
        Me.optShusei.Name = "optShusei"
        Me.optShusei.Size = New System.Drawing.Size(33, 46)
        Me.optShusei.TabIndex = 19
        Me.optShusei.Text = "修正申告"
        Me.optShusei.UseVisualStyleBackColor = False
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
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine31.Location = New System.Drawing.Point(232, 53)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine31.TabIndex = 1224
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(184, 53)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine30.TabIndex = 1223
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine29.Location = New System.Drawing.Point(140, 53)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine29.TabIndex = 1222
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(96, 53)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine6.TabIndex = 1221
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(49, 53)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 50)
        Me.JalnorexLine5.TabIndex = 1220
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine4.Location = New System.Drawing.Point(57, 28)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(227, 1)
        Me.JalnorexLine4.TabIndex = 1219
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.Location = New System.Drawing.Point(99, 4)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine3.TabIndex = 1218
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine2.Location = New System.Drawing.Point(56, 4)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine2.TabIndex = 1217
        Me.JalnorexLine2.TabStop = False
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine1.Location = New System.Drawing.Point(4, 52)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(280, 1)
        Me.JalnorexLine1.TabIndex = 1216
        Me.JalnorexLine1.TabStop = False
        '
        'lblChihoNofushoToNoki
        '
        appearance58.BorderColor = System.Drawing.Color.Black
        appearance58.TextHAlignAsString = "Center"
        appearance58.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoToNoki.Appearance = appearance58
        Me.lblChihoNofushoToNoki.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoToNoki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoToNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoToNoki.Location = New System.Drawing.Point(60, 28)
        Me.lblChihoNofushoToNoki.Name = "lblChihoNofushoToNoki"
        Me.lblChihoNofushoToNoki.Size = New System.Drawing.Size(36, 25)
        Me.lblChihoNofushoToNoki.TabIndex = 799
        Me.lblChihoNofushoToNoki.Text = "(至)"
        '
        'lblChihoNofushoFromNoki
        '
        appearance61.BorderColor = System.Drawing.Color.Black
        appearance61.TextHAlignAsString = "Center"
        appearance61.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoFromNoki.Appearance = appearance61
        Me.lblChihoNofushoFromNoki.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoFromNoki.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoFromNoki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoFromNoki.Location = New System.Drawing.Point(60, 4)
        Me.lblChihoNofushoFromNoki.Name = "lblChihoNofushoFromNoki"
        Me.lblChihoNofushoFromNoki.Size = New System.Drawing.Size(36, 25)
        Me.lblChihoNofushoFromNoki.TabIndex = 61
        Me.lblChihoNofushoFromNoki.Text = "(自)"
        '
        'lblNofuShinkokuKbn
        '
        appearance38.BorderColor = System.Drawing.Color.Black
        appearance38.TextHAlignAsString = "Center"
        appearance38.TextVAlignAsString = "Middle"
        Me.lblNofuShinkokuKbn.Appearance = appearance38
        Me.lblNofuShinkokuKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNofuShinkokuKbn.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNofuShinkokuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuShinkokuKbn.Location = New System.Drawing.Point(4, 4)
        Me.lblNofuShinkokuKbn.Name = "lblNofuShinkokuKbn"
        Me.lblNofuShinkokuKbn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblNofuShinkokuKbn.Size = New System.Drawing.Size(52, 49)
        Me.lblNofuShinkokuKbn.TabIndex = 798
        Me.lblNofuShinkokuKbn.Text = "納期等の区分"
        '
        'linNofusho6
        '
        Me.linNofusho6.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.linNofusho6.LineWidth = 2
        Me.linNofusho6.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho6.Name = "linNofusho6"
        Me.linNofusho6.Size = New System.Drawing.Size(283, 102)
        Me.linNofusho6.TabIndex = 856
        Me.linNofusho6.TabStop = False
        '
        'pnlChihoNofusho4
        '
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine22)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine27)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine26)
        Me.pnlChihoNofusho4.Controls.Add(Me.optGaitoNashi)
        Me.pnlChihoNofusho4.Controls.Add(Me.optFunofu)
        Me.pnlChihoNofusho4.Controls.Add(Me.optMushinkoku)
        Me.pnlChihoNofusho4.Controls.Add(Me.optKashoshinkoku)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine28)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine18)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine25)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine24)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine23)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine21)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine20)
        Me.pnlChihoNofusho4.Controls.Add(Me.JalnorexLine19)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoGokeigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoEntaigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoRishigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoJukazeiKingaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoKasanzeiZeigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.txtChihoNofushoHonzeiKingaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblKasanzei)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblChihoNofushoHonzeiKingaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblChihoNofushoJukazeiKingaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblKasanzeiGaitoKbn)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblChihoNofushoRishigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblChihoNofushoEntaigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.lblChihoNofushoGokeigaku)
        Me.pnlChihoNofusho4.Controls.Add(Me.linNofusho5)
        Me.pnlChihoNofusho4.Location = New System.Drawing.Point(512, 152)
        Me.pnlChihoNofusho4.Name = "pnlChihoNofusho4"
        Me.pnlChihoNofusho4.Size = New System.Drawing.Size(320, 192)
        Me.pnlChihoNofusho4.TabIndex = 1215
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine22.Location = New System.Drawing.Point(4, 115)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine22.TabIndex = 1216
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine27.Location = New System.Drawing.Point(72, 71)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine27.TabIndex = 1221
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine26.Location = New System.Drawing.Point(40, 71)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine26.TabIndex = 1220
        Me.JalnorexLine26.TabStop = False
        '
        'optGaitoNashi
        '
        Me.optGaitoNashi.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optGaitoNashi.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optGaitoNashi.Checked = True
        Me.optGaitoNashi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optGaitoNashi.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optGaitoNashi.Location = New System.Drawing.Point(8, 72)
        Me.optGaitoNashi.Name = "optGaitoNashi"
        Me.optGaitoNashi.Size = New System.Drawing.Size(33, 46)
        Me.optGaitoNashi.TabIndex = 13
        Me.optGaitoNashi.TabStop = True
        Me.optGaitoNashi.Text = "該当なし"
        Me.optGaitoNashi.UseVisualStyleBackColor = False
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
        Me.optFunofu.Text = "不納付"
        Me.optFunofu.UseVisualStyleBackColor = False
        '
        'optMushinkoku
        '
        Me.optMushinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optMushinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optMushinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optMushinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optMushinkoku.Location = New System.Drawing.Point(72, 73)
        Me.optMushinkoku.Name = "optMushinkoku"
        Me.optMushinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optMushinkoku.TabIndex = 13
        Me.optMushinkoku.Text = "無申告"
        Me.optMushinkoku.UseVisualStyleBackColor = False
        '
        'optKashoshinkoku
        '
        Me.optKashoshinkoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.optKashoshinkoku.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.optKashoshinkoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optKashoshinkoku.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optKashoshinkoku.Location = New System.Drawing.Point(110, 73)
        Me.optKashoshinkoku.Name = "optKashoshinkoku"
        Me.optKashoshinkoku.Size = New System.Drawing.Size(33, 46)
        Me.optKashoshinkoku.TabIndex = 13
        Me.optKashoshinkoku.Text = "過少申告"
        Me.optKashoshinkoku.UseVisualStyleBackColor = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine28.Location = New System.Drawing.Point(5, 163)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine28.TabIndex = 1223
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine18.Location = New System.Drawing.Point(5, 139)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine18.TabIndex = 1222
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(106, 71)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine25.TabIndex = 1219
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(144, 71)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 45)
        Me.JalnorexLine24.TabIndex = 1218
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine23.Location = New System.Drawing.Point(5, 70)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(140, 1)
        Me.JalnorexLine23.TabIndex = 1217
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine21.Location = New System.Drawing.Point(5, 52)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(307, 1)
        Me.JalnorexLine21.TabIndex = 1215
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine20.Location = New System.Drawing.Point(4, 28)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(308, 1)
        Me.JalnorexLine20.TabIndex = 1214
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(168, 4)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 185)
        Me.JalnorexLine19.TabIndex = 1212
        Me.JalnorexLine19.TabStop = False
        '
        'txtChihoNofushoGokeigaku
        '
        Me.txtChihoNofushoGokeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoNofushoGokeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoGokeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoGokeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "$", "", "-", "", "0", "")
        Me.txtChihoNofushoGokeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoGokeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoGokeigaku.Location = New System.Drawing.Point(171, 165)
        Me.txtChihoNofushoGokeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoGokeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoGokeigaku.Name = "txtChihoNofushoGokeigaku"
        Me.txtChihoNofushoGokeigaku.ReadOnly = True
        Me.txtChihoNofushoGokeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoGokeigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoGokeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoGokeigaku.TabIndex = 1004
        Me.txtChihoNofushoGokeigaku.TabStop = False
        Me.txtChihoNofushoGokeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoGokeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoGokeigaku.Value = Nothing
        '
        'txtChihoNofushoEntaigaku
        '
        Me.txtChihoNofushoEntaigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoEntaigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoEntaigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoEntaigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoEntaigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoEntaigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoEntaigaku.Location = New System.Drawing.Point(171, 141)
        Me.txtChihoNofushoEntaigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoEntaigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoEntaigaku.Name = "txtChihoNofushoEntaigaku"
        Me.txtChihoNofushoEntaigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoEntaigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoEntaigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoEntaigaku.TabIndex = 16
        Me.txtChihoNofushoEntaigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoEntaigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoEntaigaku.Value = Nothing
        '
        'txtChihoNofushoRishigaku
        '
        Me.txtChihoNofushoRishigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoRishigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoRishigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoRishigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoRishigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoRishigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoRishigaku.Location = New System.Drawing.Point(171, 117)
        Me.txtChihoNofushoRishigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoRishigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoRishigaku.Name = "txtChihoNofushoRishigaku"
        Me.txtChihoNofushoRishigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoRishigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoRishigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoRishigaku.TabIndex = 15
        Me.txtChihoNofushoRishigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoRishigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoRishigaku.Value = Nothing
        '
        'txtChihoNofushoJukazeiKingaku
        '
        Me.txtChihoNofushoJukazeiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoJukazeiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoJukazeiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoJukazeiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoJukazeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoJukazeiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoJukazeiKingaku.Location = New System.Drawing.Point(171, 30)
        Me.txtChihoNofushoJukazeiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoJukazeiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoJukazeiKingaku.Name = "txtChihoNofushoJukazeiKingaku"
        Me.txtChihoNofushoJukazeiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoJukazeiKingaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoJukazeiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoJukazeiKingaku.TabIndex = 12
        Me.txtChihoNofushoJukazeiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoJukazeiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoJukazeiKingaku.Value = Nothing
        '
        'txtChihoNofushoKasanzeiZeigaku
        '
        Me.txtChihoNofushoKasanzeiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoKasanzeiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoKasanzeiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoKasanzeiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoKasanzeiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoKasanzeiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoKasanzeiZeigaku.Location = New System.Drawing.Point(171, 75)
        Me.txtChihoNofushoKasanzeiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoKasanzeiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoKasanzeiZeigaku.Name = "txtChihoNofushoKasanzeiZeigaku"
        Me.txtChihoNofushoKasanzeiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoKasanzeiZeigaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoKasanzeiZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoKasanzeiZeigaku.TabIndex = 14
        Me.txtChihoNofushoKasanzeiZeigaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoKasanzeiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoKasanzeiZeigaku.Value = Nothing
        '
        'txtChihoNofushoHonzeiKingaku
        '
        Me.txtChihoNofushoHonzeiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoNofushoHonzeiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoNofushoHonzeiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtChihoNofushoHonzeiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoNofushoHonzeiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoHonzeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoHonzeiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoNofushoHonzeiKingaku.Location = New System.Drawing.Point(171, 6)
        Me.txtChihoNofushoHonzeiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoNofushoHonzeiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoNofushoHonzeiKingaku.Name = "txtChihoNofushoHonzeiKingaku"
        Me.txtChihoNofushoHonzeiKingaku.ReadOnly = True
        Me.txtChihoNofushoHonzeiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.Add, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Subtract, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Multiply, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Divide, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoHonzeiKingaku.Size = New System.Drawing.Size(140, 21)
        Me.txtChihoNofushoHonzeiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoHonzeiKingaku.TabIndex = 11
        Me.txtChihoNofushoHonzeiKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoNofushoHonzeiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoNofushoHonzeiKingaku.Value = Nothing
        '
        'lblKasanzei
        '
        appearance45.BorderColor = System.Drawing.Color.Black
        appearance45.TextHAlignAsString = "Left"
        appearance45.TextVAlignAsString = "Middle"
        Me.lblKasanzei.Appearance = appearance45
        Me.lblKasanzei.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKasanzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanzei.Location = New System.Drawing.Point(148, 75)
        Me.lblKasanzei.Name = "lblKasanzei"
        Me.lblKasanzei.Size = New System.Drawing.Size(15, 35)
        Me.lblKasanzei.TabIndex = 69
        Me.lblKasanzei.Text = "加算税"
        '
        'lblChihoNofushoHonzeiKingaku
        '
        appearance42.BorderColor = System.Drawing.Color.Black
        appearance42.TextHAlignAsString = "Center"
        appearance42.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoHonzeiKingaku.Appearance = appearance42
        Me.lblChihoNofushoHonzeiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoHonzeiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoHonzeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoHonzeiKingaku.Location = New System.Drawing.Point(8, 4)
        Me.lblChihoNofushoHonzeiKingaku.Name = "lblChihoNofushoHonzeiKingaku"
        Me.lblChihoNofushoHonzeiKingaku.Size = New System.Drawing.Size(160, 25)
        Me.lblChihoNofushoHonzeiKingaku.TabIndex = 61
        Me.lblChihoNofushoHonzeiKingaku.Text = "本　　税"
        '
        'lblChihoNofushoJukazeiKingaku
        '
        appearance56.BorderColor = System.Drawing.Color.Black
        appearance56.TextHAlignAsString = "Center"
        appearance56.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoJukazeiKingaku.Appearance = appearance56
        Me.lblChihoNofushoJukazeiKingaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoJukazeiKingaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoJukazeiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoJukazeiKingaku.Location = New System.Drawing.Point(8, 28)
        Me.lblChihoNofushoJukazeiKingaku.Name = "lblChihoNofushoJukazeiKingaku"
        Me.lblChihoNofushoJukazeiKingaku.Size = New System.Drawing.Size(160, 25)
        Me.lblChihoNofushoJukazeiKingaku.TabIndex = 7
        Me.lblChihoNofushoJukazeiKingaku.Text = "重加算税"
        '
        'lblKasanzeiGaitoKbn
        '
        appearance36.BorderColor = System.Drawing.Color.Black
        appearance36.TextHAlignAsString = "Left"
        appearance36.TextVAlignAsString = "Middle"
        Me.lblKasanzeiGaitoKbn.Appearance = appearance36
        Me.lblKasanzeiGaitoKbn.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKasanzeiGaitoKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanzeiGaitoKbn.Location = New System.Drawing.Point(32, 54)
        Me.lblKasanzeiGaitoKbn.Name = "lblKasanzeiGaitoKbn"
        Me.lblKasanzeiGaitoKbn.Size = New System.Drawing.Size(96, 16)
        Me.lblKasanzeiGaitoKbn.TabIndex = 18
        Me.lblKasanzeiGaitoKbn.Text = "該当項目に○印"
        '
        'lblChihoNofushoRishigaku
        '
        appearance14.BorderColor = System.Drawing.Color.Black
        appearance14.TextHAlignAsString = "Center"
        appearance14.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoRishigaku.Appearance = appearance14
        Me.lblChihoNofushoRishigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoRishigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoRishigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoRishigaku.Location = New System.Drawing.Point(8, 116)
        Me.lblChihoNofushoRishigaku.Name = "lblChihoNofushoRishigaku"
        Me.lblChihoNofushoRishigaku.Size = New System.Drawing.Size(160, 25)
        Me.lblChihoNofushoRishigaku.TabIndex = 63
        Me.lblChihoNofushoRishigaku.Text = "利子税"
        '
        'lblChihoNofushoEntaigaku
        '
        appearance13.BorderColor = System.Drawing.Color.Black
        appearance13.TextHAlignAsString = "Center"
        appearance13.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoEntaigaku.Appearance = appearance13
        Me.lblChihoNofushoEntaigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoEntaigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoEntaigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoEntaigaku.Location = New System.Drawing.Point(8, 141)
        Me.lblChihoNofushoEntaigaku.Name = "lblChihoNofushoEntaigaku"
        Me.lblChihoNofushoEntaigaku.Size = New System.Drawing.Size(160, 25)
        Me.lblChihoNofushoEntaigaku.TabIndex = 843
        Me.lblChihoNofushoEntaigaku.Text = "延滞税"
        '
        'lblChihoNofushoGokeigaku
        '
        appearance46.BorderColor = System.Drawing.Color.Black
        appearance46.TextHAlignAsString = "Center"
        appearance46.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoGokeigaku.Appearance = appearance46
        Me.lblChihoNofushoGokeigaku.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoGokeigaku.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoGokeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoGokeigaku.Location = New System.Drawing.Point(8, 167)
        Me.lblChihoNofushoGokeigaku.Name = "lblChihoNofushoGokeigaku"
        Me.lblChihoNofushoGokeigaku.Size = New System.Drawing.Size(160, 20)
        Me.lblChihoNofushoGokeigaku.TabIndex = 846
        Me.lblChihoNofushoGokeigaku.Text = "合計額"
        '
        'linNofusho5
        '
        Me.linNofusho5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.linNofusho5.LineWidth = 2
        Me.linNofusho5.Location = New System.Drawing.Point(3, 2)
        Me.linNofusho5.Name = "linNofusho5"
        Me.linNofusho5.Size = New System.Drawing.Size(311, 187)
        Me.linNofusho5.TabIndex = 855
        Me.linNofusho5.TabStop = False
        '
        'pnlChihoNofusho2
        '
        Me.pnlChihoNofusho2.Controls.Add(Me.JalnorexLine14)
        Me.pnlChihoNofusho2.Controls.Add(Me.lblChihoNofushoZeimokuName)
        Me.pnlChihoNofusho2.Controls.Add(Me.txtChihoNofushoZeimokuName)
        Me.pnlChihoNofusho2.Controls.Add(Me.lblZei)
        Me.pnlChihoNofusho2.Controls.Add(Me.JalnorexLine13)
        Me.pnlChihoNofusho2.Location = New System.Drawing.Point(8, 152)
        Me.pnlChihoNofusho2.Name = "pnlChihoNofusho2"
        Me.pnlChihoNofusho2.Size = New System.Drawing.Size(248, 32)
        Me.pnlChihoNofusho2.TabIndex = 1213
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine14.Location = New System.Drawing.Point(38, 0)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 27)
        Me.JalnorexLine14.TabIndex = 1216
        Me.JalnorexLine14.TabStop = False
        '
        'lblChihoNofushoZeimokuName
        '
        appearance10.TextHAlignAsString = "Center"
        appearance10.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoZeimokuName.Appearance = appearance10
        Me.lblChihoNofushoZeimokuName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoZeimokuName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoZeimokuName.Location = New System.Drawing.Point(2, 6)
        Me.lblChihoNofushoZeimokuName.Name = "lblChihoNofushoZeimokuName"
        Me.lblChihoNofushoZeimokuName.Size = New System.Drawing.Size(36, 20)
        Me.lblChihoNofushoZeimokuName.TabIndex = 1208
        Me.lblChihoNofushoZeimokuName.Text = "税目"
        '
        'txtChihoNofushoZeimokuName
        '
        Me.txtChihoNofushoZeimokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoZeimokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoZeimokuName.HighlightText = True
        Me.txtChihoNofushoZeimokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoNofushoZeimokuName.Location = New System.Drawing.Point(42, 4)
        Me.txtChihoNofushoZeimokuName.MaxLength = 24
        Me.txtChihoNofushoZeimokuName.Name = "txtChihoNofushoZeimokuName"
        Me.txtChihoNofushoZeimokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoZeimokuName.Size = New System.Drawing.Size(182, 21)
        Me.txtChihoNofushoZeimokuName.TabIndex = 5
        Me.txtChihoNofushoZeimokuName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoZeimokuName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZei
        '
        appearance9.BorderColor = System.Drawing.Color.Black
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblZei.Appearance = appearance9
        Me.lblZei.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZei.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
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
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine13.LineWidth = 2
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(246, 29)
        Me.JalnorexLine13.TabIndex = 1215
        Me.JalnorexLine13.TabStop = False
        '
        'pnlChihoNofusho3
        '
        Me.pnlChihoNofusho3.Controls.Add(Me.txtChihoNofushoTel)
        Me.pnlChihoNofusho3.Controls.Add(Me.txtChihoNofushoAddress2)
        Me.pnlChihoNofusho3.Controls.Add(Me.txtChihoNofushoAddress1)
        Me.pnlChihoNofusho3.Controls.Add(Me.txtChihoNofushoName)
        Me.pnlChihoNofusho3.Controls.Add(Me.JalnorexLine17)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblKeisho)
        Me.pnlChihoNofusho3.Controls.Add(Me.JalnorexLine15)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoName4)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoName3)
        Me.pnlChihoNofusho3.Controls.Add(Me.JalnorexLine16)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoAddress4)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoAddress3)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoFurigana)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoName2)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoAddress2)
        Me.pnlChihoNofusho3.Controls.Add(Me.txtChihoNofushoFurigana)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoTel)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoName1)
        Me.pnlChihoNofusho3.Controls.Add(Me.lblChihoNofushoAddress1)
        Me.pnlChihoNofusho3.Controls.Add(Me.linNofusho4)
        Me.pnlChihoNofusho3.Location = New System.Drawing.Point(6, 208)
        Me.pnlChihoNofusho3.Name = "pnlChihoNofusho3"
        Me.pnlChihoNofusho3.Size = New System.Drawing.Size(394, 216)
        Me.pnlChihoNofusho3.TabIndex = 1214
        '
        'txtChihoNofushoTel
        '
        Me.txtChihoNofushoTel.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtChihoNofushoTel.IsOverWrite = False
        Me.txtChihoNofushoTel.Location = New System.Drawing.Point(233, 7)
        Me.txtChihoNofushoTel.Name = "txtChihoNofushoTel"
        Me.txtChihoNofushoTel.Size = New System.Drawing.Size(153, 20)
        Me.txtChihoNofushoTel.TabIndex = 6
        Me.txtChihoNofushoTel.Tel = ""
        Me.txtChihoNofushoTel.Tel1 = ""
        Me.txtChihoNofushoTel.Tel2 = ""
        Me.txtChihoNofushoTel.Tel3 = ""
        Me.txtChihoNofushoTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtChihoNofushoTel.Value = ""
        '
        'txtChihoNofushoAddress2
        '
        Me.txtChihoNofushoAddress2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoAddress2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoAddress2.HighlightText = True
        Me.txtChihoNofushoAddress2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoNofushoAddress2.Location = New System.Drawing.Point(55, 52)
        Me.txtChihoNofushoAddress2.MaxLength = 40
        Me.txtChihoNofushoAddress2.Name = "txtChihoNofushoAddress2"
        Me.txtChihoNofushoAddress2.ReadOnly = True
        Me.txtChihoNofushoAddress2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoAddress2.Size = New System.Drawing.Size(331, 22)
        Me.txtChihoNofushoAddress2.TabIndex = 8
        Me.txtChihoNofushoAddress2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoAddress2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtChihoNofushoAddress1
        '
        Me.txtChihoNofushoAddress1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoAddress1.HighlightText = True
        Me.txtChihoNofushoAddress1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoNofushoAddress1.Location = New System.Drawing.Point(55, 31)
        Me.txtChihoNofushoAddress1.MaxLength = 40
        Me.txtChihoNofushoAddress1.Name = "txtChihoNofushoAddress1"
        Me.txtChihoNofushoAddress1.ReadOnly = True
        Me.txtChihoNofushoAddress1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoAddress1.Size = New System.Drawing.Size(331, 22)
        Me.txtChihoNofushoAddress1.TabIndex = 7
        Me.txtChihoNofushoAddress1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoAddress1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtChihoNofushoName
        '
        Me.txtChihoNofushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoName.HighlightText = True
        Me.txtChihoNofushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoNofushoName.Location = New System.Drawing.Point(54, 89)
        Me.txtChihoNofushoName.MaxLength = 40
        Me.txtChihoNofushoName.Name = "txtChihoNofushoName"
        Me.txtChihoNofushoName.ReadOnly = True
        Me.txtChihoNofushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoName.Size = New System.Drawing.Size(331, 24)
        Me.txtChihoNofushoName.TabIndex = 9
        Me.txtChihoNofushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine17.Location = New System.Drawing.Point(49, 4)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(1, 205)
        Me.JalnorexLine17.TabIndex = 1220
        Me.JalnorexLine17.TabStop = False
        '
        'lblKeisho
        '
        appearance15.BorderColor = System.Drawing.Color.Black
        appearance15.TextHAlignAsString = "Center"
        appearance15.TextVAlignAsString = "Middle"
        Me.lblKeisho.Appearance = appearance15
        Me.lblKeisho.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblKeisho.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblKeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeisho.Location = New System.Drawing.Point(312, 120)
        Me.lblKeisho.Name = "lblKeisho"
        Me.lblKeisho.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblKeisho.Size = New System.Drawing.Size(72, 18)
        Me.lblKeisho.TabIndex = 1219
        Me.lblKeisho.Text = "様(御中)"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine15.Location = New System.Drawing.Point(3, 144)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine15.TabIndex = 1218
        Me.JalnorexLine15.TabStop = False
        '
        'lblChihoNofushoName4
        '
        Me.lblChihoNofushoName4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoNofushoName4.IsVertical = True
        Me.lblChihoNofushoName4.Location = New System.Drawing.Point(10, 131)
        Me.lblChihoNofushoName4.Name = "lblChihoNofushoName4"
        Me.lblChihoNofushoName4.Size = New System.Drawing.Size(24, 16)
        Me.lblChihoNofushoName4.TabIndex = 1217
        Me.lblChihoNofushoName4.TabStop = False
        Me.lblChihoNofushoName4.Text = ")"
        Me.lblChihoNofushoName4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblChihoNofushoName3
        '
        Me.lblChihoNofushoName3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoNofushoName3.IsVertical = True
        Me.lblChihoNofushoName3.Location = New System.Drawing.Point(10, 78)
        Me.lblChihoNofushoName3.Name = "lblChihoNofushoName3"
        Me.lblChihoNofushoName3.Size = New System.Drawing.Size(24, 16)
        Me.lblChihoNofushoName3.TabIndex = 1216
        Me.lblChihoNofushoName3.TabStop = False
        Me.lblChihoNofushoName3.Text = "("
        Me.lblChihoNofushoName3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(4, 75)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine16.TabIndex = 1215
        Me.JalnorexLine16.TabStop = False
        '
        'lblChihoNofushoAddress4
        '
        Me.lblChihoNofushoAddress4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoNofushoAddress4.IsVertical = True
        Me.lblChihoNofushoAddress4.Location = New System.Drawing.Point(10, 61)
        Me.lblChihoNofushoAddress4.Name = "lblChihoNofushoAddress4"
        Me.lblChihoNofushoAddress4.Size = New System.Drawing.Size(24, 16)
        Me.lblChihoNofushoAddress4.TabIndex = 1028
        Me.lblChihoNofushoAddress4.TabStop = False
        Me.lblChihoNofushoAddress4.Text = ")"
        Me.lblChihoNofushoAddress4.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblChihoNofushoAddress3
        '
        Me.lblChihoNofushoAddress3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblChihoNofushoAddress3.IsVertical = True
        Me.lblChihoNofushoAddress3.Location = New System.Drawing.Point(10, 8)
        Me.lblChihoNofushoAddress3.Name = "lblChihoNofushoAddress3"
        Me.lblChihoNofushoAddress3.Size = New System.Drawing.Size(24, 16)
        Me.lblChihoNofushoAddress3.TabIndex = 1027
        Me.lblChihoNofushoAddress3.TabStop = False
        Me.lblChihoNofushoAddress3.Text = "("
        Me.lblChihoNofushoAddress3.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'lblChihoNofushoFurigana
        '
        Me.lblChihoNofushoFurigana.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoFurigana.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoFurigana.Location = New System.Drawing.Point(18, 147)
        Me.lblChihoNofushoFurigana.Name = "lblChihoNofushoFurigana"
        Me.lblChihoNofushoFurigana.Size = New System.Drawing.Size(16, 58)
        Me.lblChihoNofushoFurigana.TabIndex = 1014
        Me.lblChihoNofushoFurigana.Text = "フリガナ"
        '
        'lblChihoNofushoName2
        '
        Me.lblChihoNofushoName2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoName2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoName2.Location = New System.Drawing.Point(8, 86)
        Me.lblChihoNofushoName2.Name = "lblChihoNofushoName2"
        Me.lblChihoNofushoName2.Size = New System.Drawing.Size(24, 48)
        Me.lblChihoNofushoName2.TabIndex = 1026
        Me.lblChihoNofushoName2.Text = "法人名"
        '
        'lblChihoNofushoAddress2
        '
        Me.lblChihoNofushoAddress2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoAddress2.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoAddress2.Location = New System.Drawing.Point(8, 17)
        Me.lblChihoNofushoAddress2.Name = "lblChihoNofushoAddress2"
        Me.lblChihoNofushoAddress2.Size = New System.Drawing.Size(24, 48)
        Me.lblChihoNofushoAddress2.TabIndex = 1013
        Me.lblChihoNofushoAddress2.Text = "所在地"
        '
        'txtChihoNofushoFurigana
        '
        Me.txtChihoNofushoFurigana.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoFurigana.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoFurigana.HighlightText = True
        Me.txtChihoNofushoFurigana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtChihoNofushoFurigana.Location = New System.Drawing.Point(54, 168)
        Me.txtChihoNofushoFurigana.MaxLength = 40
        Me.txtChihoNofushoFurigana.Name = "txtChihoNofushoFurigana"
        Me.txtChihoNofushoFurigana.ReadOnly = True
        Me.txtChihoNofushoFurigana.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoFurigana.Size = New System.Drawing.Size(331, 20)
        Me.txtChihoNofushoFurigana.TabIndex = 10
        Me.txtChihoNofushoFurigana.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoFurigana.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblChihoNofushoTel
        '
        appearance54.BorderColor = System.Drawing.Color.Black
        appearance54.TextHAlignAsString = "Left"
        appearance54.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoTel.Appearance = appearance54
        Me.lblChihoNofushoTel.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoTel.Location = New System.Drawing.Point(153, 9)
        Me.lblChihoNofushoTel.Name = "lblChihoNofushoTel"
        Me.lblChihoNofushoTel.Size = New System.Drawing.Size(83, 16)
        Me.lblChihoNofushoTel.TabIndex = 844
        Me.lblChihoNofushoTel.Text = "電話番号："
        '
        'lblChihoNofushoName1
        '
        appearance53.BorderColor = System.Drawing.Color.Black
        appearance53.TextHAlignAsString = "Center"
        appearance53.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoName1.Appearance = appearance53
        Me.lblChihoNofushoName1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoName1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoName1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoName1.Location = New System.Drawing.Point(24, 86)
        Me.lblChihoNofushoName1.Name = "lblChihoNofushoName1"
        Me.lblChihoNofushoName1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChihoNofushoName1.Size = New System.Drawing.Size(30, 44)
        Me.lblChihoNofushoName1.TabIndex = 800
        Me.lblChihoNofushoName1.Text = "氏名"
        '
        'lblChihoNofushoAddress1
        '
        appearance48.BorderColor = System.Drawing.Color.Black
        appearance48.TextHAlignAsString = "Center"
        appearance48.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoAddress1.Appearance = appearance48
        Me.lblChihoNofushoAddress1.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoAddress1.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoAddress1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoAddress1.Location = New System.Drawing.Point(24, 15)
        Me.lblChihoNofushoAddress1.Name = "lblChihoNofushoAddress1"
        Me.lblChihoNofushoAddress1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblChihoNofushoAddress1.Size = New System.Drawing.Size(30, 44)
        Me.lblChihoNofushoAddress1.TabIndex = 798
        Me.lblChihoNofushoAddress1.Text = "住所"
        '
        'linNofusho4
        '
        Me.linNofusho4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.linNofusho4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.linNofusho4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.linNofusho4.LineWidth = 2
        Me.linNofusho4.Location = New System.Drawing.Point(2, 2)
        Me.linNofusho4.Name = "linNofusho4"
        Me.linNofusho4.Size = New System.Drawing.Size(390, 209)
        Me.linNofusho4.TabIndex = 855
        Me.linNofusho4.TabStop = False
        '
        'pnlChihoNofusho1
        '
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine12)
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine11)
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine10)
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine9)
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine7)
        Me.pnlChihoNofusho1.Controls.Add(Me.txtChihoNofushoZeimokuNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.txtNendo)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblNendo)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblChihoNofushoZeimokuNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblChihoNofushoZeimushoName)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblChihoNofushoZeimushoNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.txtChihoNofushoSeiriNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.txtChihoNofushoZeimushoName)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblZeimusho)
        Me.pnlChihoNofusho1.Controls.Add(Me.lblChihoNofushoSeiriNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.txtChihoNofushoZeimushoNumber)
        Me.pnlChihoNofusho1.Controls.Add(Me.JalnorexLine8)
        Me.pnlChihoNofusho1.Location = New System.Drawing.Point(120, 72)
        Me.pnlChihoNofusho1.Name = "pnlChihoNofusho1"
        Me.pnlChihoNofusho1.Size = New System.Drawing.Size(504, 58)
        Me.pnlChihoNofusho1.TabIndex = 1212
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine12.Location = New System.Drawing.Point(3, 25)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(496, 1)
        Me.JalnorexLine12.TabIndex = 1213
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(418, 3)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine11.TabIndex = 1213
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(336, 3)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine10.TabIndex = 1212
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine9.Location = New System.Drawing.Point(121, 3)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine9.TabIndex = 1211
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(47, 2)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine7.TabIndex = 1210
        Me.JalnorexLine7.TabStop = False
        '
        'txtChihoNofushoZeimokuNumber
        '
        Me.txtChihoNofushoZeimokuNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoZeimokuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoZeimokuNumber.Format = "9"
        Me.txtChihoNofushoZeimokuNumber.HighlightText = True
        Me.txtChihoNofushoZeimokuNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtChihoNofushoZeimokuNumber.Location = New System.Drawing.Point(51, 30)
        Me.txtChihoNofushoZeimokuNumber.MaxLength = 3
        Me.txtChihoNofushoZeimokuNumber.Name = "txtChihoNofushoZeimokuNumber"
        Me.txtChihoNofushoZeimokuNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoZeimokuNumber.Size = New System.Drawing.Size(68, 21)
        Me.txtChihoNofushoZeimokuNumber.TabIndex = 1
        Me.txtChihoNofushoZeimokuNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoZeimokuNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtNendo
        '
        Me.txtNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNendo.DisabledBackColor = System.Drawing.SystemColors.ControlDark
        Me.txtNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNendo.HighlightText = True
        Me.txtNendo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNendo.Location = New System.Drawing.Point(8, 30)
        Me.txtNendo.MaxLength = 2
        Me.txtNendo.Name = "txtNendo"
        Me.txtNendo.ReadOnly = True
        Me.txtNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtNendo.Size = New System.Drawing.Size(36, 21)
        Me.txtNendo.TabIndex = 989
        Me.txtNendo.TabStop = False
        Me.txtNendo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblNendo
        '
        appearance37.BorderColor = System.Drawing.Color.Black
        appearance37.TextHAlignAsString = "Center"
        appearance37.TextVAlignAsString = "Middle"
        Me.lblNendo.Appearance = appearance37
        Me.lblNendo.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblNendo.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNendo.Location = New System.Drawing.Point(4, 4)
        Me.lblNendo.Name = "lblNendo"
        Me.lblNendo.Size = New System.Drawing.Size(40, 25)
        Me.lblNendo.TabIndex = 61
        Me.lblNendo.Text = "年度"
        '
        'lblChihoNofushoZeimokuNumber
        '
        appearance43.BorderColor = System.Drawing.Color.Black
        appearance43.TextHAlignAsString = "Center"
        appearance43.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoZeimokuNumber.Appearance = appearance43
        Me.lblChihoNofushoZeimokuNumber.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblChihoNofushoZeimokuNumber.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblChihoNofushoZeimokuNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoNofushoZeimokuNumber.Location = New System.Drawing.Point(51, 4)
        Me.lblChihoNofushoZeimokuNumber.Name = "lblChihoNofushoZeimokuNumber"
        Me.lblChihoNofushoZeimokuNumber.Size = New System.Drawing.Size(70, 25)
        Me.lblChihoNofushoZeimokuNumber.TabIndex = 63
        Me.lblChihoNofushoZeimokuNumber.Text = "税目番号"
        '
        'lblChihoNofushoZeimushoName
        '
        appearance39.TextHAlignAsString = "Center"
        appearance39.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoZeimushoName.Appearance = appearance39
        Me.lblChihoNofushoZeimushoName.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoZeimushoName.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoZeimushoName.JustifyFull = True
        Me.lblChihoNofushoZeimushoName.Location = New System.Drawing.Point(139, 4)
        Me.lblChihoNofushoZeimushoName.Name = "lblChihoNofushoZeimushoName"
        Me.lblChihoNofushoZeimushoName.Size = New System.Drawing.Size(136, 25)
        Me.lblChihoNofushoZeimushoName.TabIndex = 1008
        Me.lblChihoNofushoZeimushoName.Text = "税務署名"
        '
        'lblChihoNofushoZeimushoNumber
        '
        appearance50.TextHAlignAsString = "Center"
        appearance50.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoZeimushoNumber.Appearance = appearance50
        Me.lblChihoNofushoZeimushoNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoZeimushoNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoZeimushoNumber.Location = New System.Drawing.Point(336, 4)
        Me.lblChihoNofushoZeimushoNumber.Name = "lblChihoNofushoZeimushoNumber"
        Me.lblChihoNofushoZeimushoNumber.Size = New System.Drawing.Size(81, 25)
        Me.lblChihoNofushoZeimushoNumber.TabIndex = 1009
        Me.lblChihoNofushoZeimushoNumber.Text = "税務署番号"
        '
        'txtChihoNofushoSeiriNumber
        '
        Me.txtChihoNofushoSeiriNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoSeiriNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoSeiriNumber.HighlightText = True
        Me.txtChihoNofushoSeiriNumber.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtChihoNofushoSeiriNumber.Location = New System.Drawing.Point(423, 30)
        Me.txtChihoNofushoSeiriNumber.MaxLength = 8
        Me.txtChihoNofushoSeiriNumber.Name = "txtChihoNofushoSeiriNumber"
        Me.txtChihoNofushoSeiriNumber.ReadOnly = True
        Me.txtChihoNofushoSeiriNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoSeiriNumber.Size = New System.Drawing.Size(72, 21)
        Me.txtChihoNofushoSeiriNumber.TabIndex = 4
        Me.txtChihoNofushoSeiriNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoSeiriNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtChihoNofushoZeimushoName
        '
        Me.txtChihoNofushoZeimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoZeimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoZeimushoName.HighlightText = True
        Me.txtChihoNofushoZeimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtChihoNofushoZeimushoName.Location = New System.Drawing.Point(124, 30)
        Me.txtChihoNofushoZeimushoName.MaxLength = 20
        Me.txtChihoNofushoZeimushoName.Name = "txtChihoNofushoZeimushoName"
        Me.txtChihoNofushoZeimushoName.ReadOnly = True
        Me.txtChihoNofushoZeimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoZeimushoName.Size = New System.Drawing.Size(168, 21)
        Me.txtChihoNofushoZeimushoName.TabIndex = 2
        Me.txtChihoNofushoZeimushoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoZeimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeimusho
        '
        appearance49.BorderColor = System.Drawing.Color.Black
        appearance49.TextHAlignAsString = "Left"
        appearance49.TextVAlignAsString = "Middle"
        Me.lblZeimusho.Appearance = appearance49
        Me.lblZeimusho.BackColorInternal = System.Drawing.SystemColors.Control
        Me.lblZeimusho.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblZeimusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeimusho.Location = New System.Drawing.Point(293, 35)
        Me.lblZeimusho.Name = "lblZeimusho"
        Me.lblZeimusho.Size = New System.Drawing.Size(46, 16)
        Me.lblZeimusho.TabIndex = 446
        Me.lblZeimusho.Text = "税務署"
        '
        'lblChihoNofushoSeiriNumber
        '
        appearance40.TextHAlignAsString = "Center"
        appearance40.TextVAlignAsString = "Middle"
        Me.lblChihoNofushoSeiriNumber.Appearance = appearance40
        Me.lblChihoNofushoSeiriNumber.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChihoNofushoSeiriNumber.Font = New System.Drawing.Font("MS UI Gothic", 11.0!)
        Me.lblChihoNofushoSeiriNumber.JustifyFull = True
        Me.lblChihoNofushoSeiriNumber.Location = New System.Drawing.Point(429, 4)
        Me.lblChihoNofushoSeiriNumber.Name = "lblChihoNofushoSeiriNumber"
        Me.lblChihoNofushoSeiriNumber.Size = New System.Drawing.Size(66, 25)
        Me.lblChihoNofushoSeiriNumber.TabIndex = 1010
        Me.lblChihoNofushoSeiriNumber.Text = "整理番号"
        '
        'txtChihoNofushoZeimushoNumber
        '
        Me.txtChihoNofushoZeimushoNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoNofushoZeimushoNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoNofushoZeimushoNumber.Format = "9"
        Me.txtChihoNofushoZeimushoNumber.HighlightText = True
        Me.txtChihoNofushoZeimushoNumber.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtChihoNofushoZeimushoNumber.Location = New System.Drawing.Point(342, 30)
        Me.txtChihoNofushoZeimushoNumber.MaxLength = 8
        Me.txtChihoNofushoZeimushoNumber.Name = "txtChihoNofushoZeimushoNumber"
        Me.txtChihoNofushoZeimushoNumber.ReadOnly = True
        Me.txtChihoNofushoZeimushoNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.MoveToPrevious, GrapeCity.Win.Input.KeyActions)})
        Me.txtChihoNofushoZeimushoNumber.Size = New System.Drawing.Size(72, 21)
        Me.txtChihoNofushoZeimushoNumber.TabIndex = 3
        Me.txtChihoNofushoZeimushoNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtChihoNofushoZeimushoNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Square
        Me.JalnorexLine8.LineWidth = 2
        Me.JalnorexLine8.Location = New System.Drawing.Point(2, 2)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(499, 53)
        Me.JalnorexLine8.TabIndex = 855
        Me.JalnorexLine8.TabStop = False
        '
        'frmHtsNofushoChihoHojinZeiInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsNofushoChihoHojinZeiInput"
        Me.Controls.SetChildIndex(Me.gpbKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtChihoNofushoNofushoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChihoNofusho5.ResumeLayout(False)
        Me.pnlChihoNofusho4.ResumeLayout(False)
        CType(Me.txtChihoNofushoGokeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoEntaigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoRishigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoJukazeiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoKasanzeiZeigaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoHonzeiKingaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChihoNofusho2.ResumeLayout(False)
        CType(Me.txtChihoNofushoZeimokuName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChihoNofusho3.ResumeLayout(False)
        CType(Me.txtChihoNofushoAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoFurigana, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlChihoNofusho1.ResumeLayout(False)
        CType(Me.txtChihoNofushoZeimokuNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoSeiriNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoZeimushoName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChihoNofushoZeimushoNumber, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
