<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsNofushoInfo
    Inherits frmHtsTreePageBase2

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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.grpKoteiGuide = New Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Framework.UI.JalnorexTransparentLabel()
        Me.pnlNofushoInfo = New Framework.UI.JalnorexPanel()
        Me.txtNofuNendoGengo = New Framework.UI.JalnorexResultDateTimeEditor2()
        Me.txtNokigen = New Framework.UI.JalnorexDateTimeEditor2()
        Me.gpdNofuShinkokuKbn = New Framework.UI.JalnorexGroupBox()
        Me.optNofuShinkokuKbn5 = New Framework.UI.JalnorexRadioButton()
        Me.optNofuShinkokuKbn4 = New Framework.UI.JalnorexRadioButton()
        Me.optNofuShinkokuKbn3 = New Framework.UI.JalnorexRadioButton()
        Me.optNofuShinkokuKbn2 = New Framework.UI.JalnorexRadioButton()
        Me.optNofuShinkokuKbn1 = New Framework.UI.JalnorexRadioButton()
        Me.optNofuShinkokuKbn0 = New Framework.UI.JalnorexRadioButton()
        Me.txtNofuShinkokuName = New Framework.UI.JalnorexTextEditor()
        Me.optNofuShinkokuKbn6 = New Framework.UI.JalnorexRadioButton()
        Me.lblNokigen = New Framework.UI.JalnorexLabel()
        Me.lblNofuNendo = New Framework.UI.JalnorexLabel()
        Me.txtNofuNendo = New Framework.UI.JalnorexResultNumericEditor()
        Me.lblTitle = New Framework.UI.JalnorexLabel()
        Me.chkNokigenNyuryokushinai = New Framework.UI.JalnorexCheckEditor()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlNofushoInfo.SuspendLayout()
        CType(Me.gpdNofuShinkokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpdNofuShinkokuKbn.SuspendLayout()
        CType(Me.txtNofuShinkokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuNendo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkNokigenNyuryokushinai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.ExecuteEnterClick = False
        Me.btnAffirmation.TabIndex = 1
        '
        'grpKoteiGuide
        '
        Me.grpKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.grpKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = Appearance8
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 2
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
        'pnlNofushoInfo
        '
        Me.pnlNofushoInfo.Controls.Add(Me.chkNokigenNyuryokushinai)
        Me.pnlNofushoInfo.Controls.Add(Me.txtNofuNendoGengo)
        Me.pnlNofushoInfo.Controls.Add(Me.txtNokigen)
        Me.pnlNofushoInfo.Controls.Add(Me.gpdNofuShinkokuKbn)
        Me.pnlNofushoInfo.Controls.Add(Me.lblNokigen)
        Me.pnlNofushoInfo.Controls.Add(Me.lblNofuNendo)
        Me.pnlNofushoInfo.Controls.Add(Me.txtNofuNendo)
        Me.pnlNofushoInfo.Controls.Add(Me.lblTitle)
        Me.pnlNofushoInfo.Location = New System.Drawing.Point(0, 0)
        Me.pnlNofushoInfo.Name = "pnlNofushoInfo"
        Me.pnlNofushoInfo.Size = New System.Drawing.Size(850, 512)
        Me.pnlNofushoInfo.TabIndex = 0
        Me.pnlNofushoInfo.TabStop = True
        '
        'txtNofuNendoGengo
        '
        Me.txtNofuNendoGengo.Day = 0
        Me.txtNofuNendoGengo.DefaultEra = Framework.UI.JalnorexDateTimeEditor2.DefaultEraSetting.CurrentEra
        Me.txtNofuNendoGengo.DefaultValue = New Date(CType(0, Long))
        Me.txtNofuNendoGengo.Era = "平成"
        Me.txtNofuNendoGengo.EraNumber = 4
        Me.txtNofuNendoGengo.EraRangeDate = New Date(CType(0, Long))
        Me.txtNofuNendoGengo.EraSetting = True
        Me.txtNofuNendoGengo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.txtNofuNendoGengo.Location = New System.Drawing.Point(56, 49)
        Me.txtNofuNendoGengo.Month = 0
        Me.txtNofuNendoGengo.Name = "txtNofuNendoGengo"
        Me.txtNofuNendoGengo.Size = New System.Drawing.Size(56, 20)
        Me.txtNofuNendoGengo.TabIndex = 0
        Me.txtNofuNendoGengo.UseOverWriteLiteralColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuNendoGengo.Value = New Date(CType(0, Long))
        Me.txtNofuNendoGengo.VisibleDay = False
        Me.txtNofuNendoGengo.VisibleMonth = False
        Me.txtNofuNendoGengo.VisibleYear = False
        Me.txtNofuNendoGengo.Year = 0
        '
        'txtNokigen
        '
        Me.txtNokigen.Day = 0
        Me.txtNokigen.DefaultValue = New Date(CType(0, Long))
        Me.txtNokigen.Era = "平成"
        Me.txtNokigen.EraNumber = 4
        Me.txtNokigen.EraRangeDate = New Date(CType(0, Long))
        Me.txtNokigen.EraSetting = True
        Me.txtNokigen.Location = New System.Drawing.Point(104, 168)
        Me.txtNokigen.Month = 0
        Me.txtNokigen.Name = "txtNokigen"
        Me.txtNokigen.Size = New System.Drawing.Size(190, 20)
        Me.txtNokigen.TabIndex = 3
        Me.txtNokigen.Value = New Date(CType(0, Long))
        Me.txtNokigen.Year = 0
        '
        'gpdNofuShinkokuKbn
        '
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn5)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn4)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn3)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn2)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn1)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn0)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.txtNofuShinkokuName)
        Me.gpdNofuShinkokuKbn.Controls.Add(Me.optNofuShinkokuKbn6)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpdNofuShinkokuKbn.HeaderAppearance = Appearance1
        Me.gpdNofuShinkokuKbn.Location = New System.Drawing.Point(48, 80)
        Me.gpdNofuShinkokuKbn.Name = "gpdNofuShinkokuKbn"
        Me.gpdNofuShinkokuKbn.Size = New System.Drawing.Size(656, 72)
        Me.gpdNofuShinkokuKbn.TabIndex = 2
        Me.gpdNofuShinkokuKbn.Text = "申告区分"
        '
        'optNofuShinkokuKbn5
        '
        Me.optNofuShinkokuKbn5.Location = New System.Drawing.Point(432, 32)
        Me.optNofuShinkokuKbn5.Name = "optNofuShinkokuKbn5"
        Me.optNofuShinkokuKbn5.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn5.TabIndex = 5
        Me.optNofuShinkokuKbn5.Text = "決定"
        '
        'optNofuShinkokuKbn4
        '
        Me.optNofuShinkokuKbn4.Location = New System.Drawing.Point(352, 32)
        Me.optNofuShinkokuKbn4.Name = "optNofuShinkokuKbn4"
        Me.optNofuShinkokuKbn4.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn4.TabIndex = 4
        Me.optNofuShinkokuKbn4.Text = "更正"
        '
        'optNofuShinkokuKbn3
        '
        Me.optNofuShinkokuKbn3.Location = New System.Drawing.Point(272, 32)
        Me.optNofuShinkokuKbn3.Name = "optNofuShinkokuKbn3"
        Me.optNofuShinkokuKbn3.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn3.TabIndex = 3
        Me.optNofuShinkokuKbn3.Text = "修正"
        '
        'optNofuShinkokuKbn2
        '
        Me.optNofuShinkokuKbn2.Location = New System.Drawing.Point(192, 32)
        Me.optNofuShinkokuKbn2.Name = "optNofuShinkokuKbn2"
        Me.optNofuShinkokuKbn2.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn2.TabIndex = 2
        Me.optNofuShinkokuKbn2.Text = "確定"
        '
        'optNofuShinkokuKbn1
        '
        Me.optNofuShinkokuKbn1.Location = New System.Drawing.Point(112, 32)
        Me.optNofuShinkokuKbn1.Name = "optNofuShinkokuKbn1"
        Me.optNofuShinkokuKbn1.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn1.TabIndex = 1
        Me.optNofuShinkokuKbn1.Text = "予定"
        '
        'optNofuShinkokuKbn0
        '
        Me.optNofuShinkokuKbn0.Checked = True
        Me.optNofuShinkokuKbn0.Location = New System.Drawing.Point(32, 32)
        Me.optNofuShinkokuKbn0.Name = "optNofuShinkokuKbn0"
        Me.optNofuShinkokuKbn0.Size = New System.Drawing.Size(56, 24)
        Me.optNofuShinkokuKbn0.TabIndex = 0
        Me.optNofuShinkokuKbn0.TabStop = True
        Me.optNofuShinkokuKbn0.Text = "中間"
        '
        'txtNofuShinkokuName
        '
        Me.txtNofuShinkokuName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNofuShinkokuName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShinkokuName.HighlightText = True
        Me.txtNofuShinkokuName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNofuShinkokuName.Location = New System.Drawing.Point(576, 32)
        Me.txtNofuShinkokuName.MaxLength = 4
        Me.txtNofuShinkokuName.Name = "txtNofuShinkokuName"
        Me.txtNofuShinkokuName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuShinkokuName.Size = New System.Drawing.Size(38, 21)
        Me.txtNofuShinkokuName.TabIndex = 7
        '
        'optNofuShinkokuKbn6
        '
        Me.optNofuShinkokuKbn6.Location = New System.Drawing.Point(512, 32)
        Me.optNofuShinkokuKbn6.Name = "optNofuShinkokuKbn6"
        Me.optNofuShinkokuKbn6.Size = New System.Drawing.Size(120, 24)
        Me.optNofuShinkokuKbn6.TabIndex = 6
        Me.optNofuShinkokuKbn6.Text = "その他(　　　　)"
        '
        'lblNokigen
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNokigen.Appearance = Appearance3
        Me.lblNokigen.Location = New System.Drawing.Point(48, 168)
        Me.lblNokigen.Name = "lblNokigen"
        Me.lblNokigen.Size = New System.Drawing.Size(67, 21)
        Me.lblNokigen.TabIndex = 4
        Me.lblNokigen.Text = "納期限"
        '
        'lblNofuNendo
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNofuNendo.Appearance = Appearance2
        Me.lblNofuNendo.Location = New System.Drawing.Point(144, 48)
        Me.lblNofuNendo.Name = "lblNofuNendo"
        Me.lblNofuNendo.Size = New System.Drawing.Size(40, 21)
        Me.lblNofuNendo.TabIndex = 5
        Me.lblNofuNendo.Text = "年度"
        '
        'txtNofuNendo
        '
        Me.txtNofuNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtNofuNendo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuNendo.ClearAction = GrapeCity.Win.Input.ClearAction.NullValue
        Me.txtNofuNendo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtNofuNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNofuNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuNendo.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "0", "")
        Me.txtNofuNendo.Location = New System.Drawing.Point(120, 48)
        Me.txtNofuNendo.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtNofuNendo.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtNofuNendo.Name = "txtNofuNendo"
        Me.txtNofuNendo.ReadOnly = True
        Me.txtNofuNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuNendo.Size = New System.Drawing.Size(21, 21)
        Me.txtNofuNendo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.[System])
        Me.txtNofuNendo.TabIndex = 1
        Me.txtNofuNendo.Value = Nothing
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(8, 8)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(272, 22)
        Me.lblTitle.TabIndex = 3
        Me.lblTitle.Text = "納付書共通情報"
        '
        'chkNokigenNyuryokushinai
        '
        Me.chkNokigenNyuryokushinai.Location = New System.Drawing.Point(318, 168)
        Me.chkNokigenNyuryokushinai.Name = "chkNokigenNyuryokushinai"
        Me.chkNokigenNyuryokushinai.Size = New System.Drawing.Size(100, 20)
        Me.chkNokigenNyuryokushinai.TabIndex = 4
        Me.chkNokigenNyuryokushinai.Text = "入力しない"
        '
        'frmHtsNofushoInfo
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlNofushoInfo)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsNofushoInfo"
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlNofushoInfo, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlNofushoInfo.ResumeLayout(False)
        CType(Me.gpdNofuShinkokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpdNofuShinkokuKbn.ResumeLayout(False)
        CType(Me.txtNofuShinkokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuNendo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkNokigenNyuryokushinai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpKoteiGuide As Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblTitle As Framework.UI.JalnorexLabel
    Friend WithEvents pnlNofushoInfo As Framework.UI.JalnorexPanel
    Friend WithEvents gpdNofuShinkokuKbn As Framework.UI.JalnorexGroupBox
    Friend WithEvents txtNofuShinkokuName As Framework.UI.JalnorexTextEditor
    Private WithEvents lblNokigen As Framework.UI.JalnorexLabel
    Friend WithEvents lblNofuNendo As Framework.UI.JalnorexLabel
    Friend WithEvents txtNofuNendo As Framework.UI.JalnorexResultNumericEditor
    Friend WithEvents optNofuShinkokuKbn0 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn1 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn2 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn3 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn4 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn5 As Framework.UI.JalnorexRadioButton
    Friend WithEvents optNofuShinkokuKbn6 As Framework.UI.JalnorexRadioButton
    Friend WithEvents txtNokigen As Framework.UI.JalnorexDateTimeEditor2
    Friend WithEvents txtNofuNendoGengo As Framework.UI.JalnorexResultDateTimeEditor2
    Friend WithEvents chkNokigenNyuryokushinai As Framework.UI.JalnorexCheckEditor
End Class
