<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsTreePageBase3
    Inherits Jalnorex.Pap05.Framework.UI.TreePageBase2

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.btnPreviousPage = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnNextPage = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblChohyoOutput = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlMain = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtKomonsakiName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtJigyoNendoTo = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.txtJigyoNendoFrom = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor()
        Me.picReportImage = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox()
        Me.cboChohyoOutput = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblCurrentPageNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblLastPageNo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblSlash = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.btnPageAdd = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.btnPageDelete = New Jalnorex.Pap05.Framework.UI.JalnorexButton()
        Me.lblReportNameSub = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblTodofukenCode = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboTodofukenCode = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.lblShikuchosonCode = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.cboShikuchosonCode = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboChohyoOutput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        CType(Me.cboTodofukenCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboShikuchosonCode, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAffirmation
        '
        Me.btnAffirmation.TabIndex = 8
        '
        'btnPreviousPage
        '
        Me.btnPreviousPage.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnPreviousPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnPreviousPage.Location = New System.Drawing.Point(735, 37)
        Me.btnPreviousPage.Name = "btnPreviousPage"
        Me.btnPreviousPage.Size = New System.Drawing.Size(33, 28)
        Me.btnPreviousPage.TabIndex = 5
        Me.btnPreviousPage.Text = "←"
        Me.btnPreviousPage.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnNextPage
        '
        Me.btnNextPage.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnNextPage.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnNextPage.Location = New System.Drawing.Point(775, 37)
        Me.btnNextPage.Name = "btnNextPage"
        Me.btnNextPage.Size = New System.Drawing.Size(33, 28)
        Me.btnNextPage.TabIndex = 6
        Me.btnNextPage.Text = "→"
        Me.btnNextPage.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblChohyoOutput
        '
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblChohyoOutput.Appearance = Appearance7
        Me.lblChohyoOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblChohyoOutput.Location = New System.Drawing.Point(9, 15)
        Me.lblChohyoOutput.Name = "lblChohyoOutput"
        Me.lblChohyoOutput.Size = New System.Drawing.Size(223, 23)
        Me.lblChohyoOutput.TabIndex = 0
        Me.lblChohyoOutput.Text = "表示している帳表の作成・出力"
        '
        'pnlMain
        '
        Me.pnlMain.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlMain.AutoScroll = True
        Me.pnlMain.Controls.Add(Me.txtKomonsakiName)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoTo)
        Me.pnlMain.Controls.Add(Me.txtJigyoNendoFrom)
        Me.pnlMain.Controls.Add(Me.picReportImage)
        Me.pnlMain.Location = New System.Drawing.Point(6, 66)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(818, 448)
        Me.pnlMain.TabIndex = 7
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKomonsakiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKomonsakiName.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtKomonsakiName.Location = New System.Drawing.Point(121, 14)
        Me.txtKomonsakiName.MaxLength = 40
        Me.txtKomonsakiName.Name = "txtKomonsakiName"
        Me.txtKomonsakiName.ReadOnly = True
        Me.txtKomonsakiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKomonsakiName.Size = New System.Drawing.Size(243, 18)
        Me.txtKomonsakiName.TabIndex = 2
        Me.txtKomonsakiName.TabStop = False
        Me.txtKomonsakiName.Text = "1234567890123456789012345678901234567890"
        Me.txtKomonsakiName.TextHAlign = CType(0, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtKomonsakiName.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoTo.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(3, 24)
        Me.txtJigyoNendoTo.MaxLength = 12
        Me.txtJigyoNendoTo.Name = "txtJigyoNendoTo"
        Me.txtJigyoNendoTo.ReadOnly = True
        Me.txtJigyoNendoTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoNendoTo.Size = New System.Drawing.Size(75, 18)
        Me.txtJigyoNendoTo.TabIndex = 1
        Me.txtJigyoNendoTo.TabStop = False
        Me.txtJigyoNendoTo.Text = "令__.__.__"
        Me.txtJigyoNendoTo.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoNendoTo.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyoNendoFrom.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoNendoFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(3, 3)
        Me.txtJigyoNendoFrom.MaxLength = 12
        Me.txtJigyoNendoFrom.Name = "txtJigyoNendoFrom"
        Me.txtJigyoNendoFrom.ReadOnly = True
        Me.txtJigyoNendoFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtJigyoNendoFrom.Size = New System.Drawing.Size(75, 18)
        Me.txtJigyoNendoFrom.TabIndex = 0
        Me.txtJigyoNendoFrom.TabStop = False
        Me.txtJigyoNendoFrom.Text = "令__.__.__"
        Me.txtJigyoNendoFrom.TextHAlign = CType(2, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtJigyoNendoFrom.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        '
        'picReportImage
        '
        Me.picReportImage.BorderShadowColor = System.Drawing.Color.Empty
        Me.picReportImage.Location = New System.Drawing.Point(0, 0)
        Me.picReportImage.Name = "picReportImage"
        Me.picReportImage.Size = New System.Drawing.Size(801, 444)
        Me.picReportImage.TabIndex = 0
        '
        'cboChohyoOutput
        '
        Me.cboChohyoOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChohyoOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboChohyoOutput.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, "しない", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "する", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChohyoOutput.Location = New System.Drawing.Point(235, 16)
        Me.cboChohyoOutput.MenuCenterEnabled = True
        Me.cboChohyoOutput.MenuLeftEnabled = True
        Me.cboChohyoOutput.MenuRightEnabled = True
        Me.cboChohyoOutput.Name = "cboChohyoOutput"
        Me.cboChohyoOutput.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboChohyoOutput.Size = New System.Drawing.Size(75, 20)
        Me.cboChohyoOutput.TabIndex = 0
        Me.cboChohyoOutput.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboChohyoOutput.Value = ""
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
        Me.grpKoteiGuide.TabIndex = 9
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
        'lblCurrentPageNo
        '
        Appearance5.TextHAlignAsString = "Right"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblCurrentPageNo.Appearance = Appearance5
        Me.lblCurrentPageNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblCurrentPageNo.Location = New System.Drawing.Point(742, 15)
        Me.lblCurrentPageNo.Name = "lblCurrentPageNo"
        Me.lblCurrentPageNo.Size = New System.Drawing.Size(22, 23)
        Me.lblCurrentPageNo.TabIndex = 4
        Me.lblCurrentPageNo.Text = "99"
        '
        'lblLastPageNo
        '
        Appearance1.TextHAlignAsString = "Left"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblLastPageNo.Appearance = Appearance1
        Me.lblLastPageNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblLastPageNo.Location = New System.Drawing.Point(778, 15)
        Me.lblLastPageNo.Name = "lblLastPageNo"
        Me.lblLastPageNo.Size = New System.Drawing.Size(22, 23)
        Me.lblLastPageNo.TabIndex = 6
        Me.lblLastPageNo.Text = "99"
        '
        'lblSlash
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblSlash.Appearance = Appearance2
        Me.lblSlash.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblSlash.Location = New System.Drawing.Point(767, 15)
        Me.lblSlash.Name = "lblSlash"
        Me.lblSlash.Size = New System.Drawing.Size(8, 23)
        Me.lblSlash.TabIndex = 5
        Me.lblSlash.Text = "/"
        '
        'btnPageAdd
        '
        Me.btnPageAdd.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnPageAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnPageAdd.Location = New System.Drawing.Point(620, 9)
        Me.btnPageAdd.Name = "btnPageAdd"
        Me.btnPageAdd.Size = New System.Drawing.Size(94, 28)
        Me.btnPageAdd.TabIndex = 3
        Me.btnPageAdd.Text = "頁追加"
        Me.btnPageAdd.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'btnPageDelete
        '
        Me.btnPageDelete.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnPageDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnPageDelete.Location = New System.Drawing.Point(620, 37)
        Me.btnPageDelete.Name = "btnPageDelete"
        Me.btnPageDelete.Size = New System.Drawing.Size(94, 28)
        Me.btnPageDelete.TabIndex = 4
        Me.btnPageDelete.Text = "頁削除"
        Me.btnPageDelete.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblReportNameSub
        '
        Appearance3.BackColor = System.Drawing.Color.White
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblReportNameSub.Appearance = Appearance3
        Me.lblReportNameSub.BorderStyleOuter = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblReportNameSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReportNameSub.Location = New System.Drawing.Point(9, 40)
        Me.lblReportNameSub.Name = "lblReportNameSub"
        Me.lblReportNameSub.Size = New System.Drawing.Size(475, 23)
        Me.lblReportNameSub.TabIndex = 0
        Me.lblReportNameSub.Visible = False
        '
        'lblTodofukenCode
        '
        Appearance4.TextHAlignAsString = "Left"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTodofukenCode.Appearance = Appearance4
        Me.lblTodofukenCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblTodofukenCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTodofukenCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblTodofukenCode.Location = New System.Drawing.Point(320, 16)
        Me.lblTodofukenCode.Name = "lblTodofukenCode"
        Me.lblTodofukenCode.Size = New System.Drawing.Size(100, 20)
        Me.lblTodofukenCode.TabIndex = 1716
        Me.lblTodofukenCode.Text = "都道府県選択"
        Me.lblTodofukenCode.Visible = False
        '
        'cboTodofukenCode
        '
        Me.cboTodofukenCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTodofukenCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.cboTodofukenCode.IntegralHeight = False
        Me.cboTodofukenCode.Location = New System.Drawing.Point(420, 16)
        Me.cboTodofukenCode.MaxDropDownItems = 15
        Me.cboTodofukenCode.MenuCenterEnabled = True
        Me.cboTodofukenCode.MenuLeftEnabled = True
        Me.cboTodofukenCode.MenuRightEnabled = True
        Me.cboTodofukenCode.Name = "cboTodofukenCode"
        Me.cboTodofukenCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboTodofukenCode.Size = New System.Drawing.Size(120, 20)
        Me.cboTodofukenCode.TabIndex = 1
        Me.cboTodofukenCode.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboTodofukenCode.Value = ""
        Me.cboTodofukenCode.Visible = False
        '
        'lblShikuchosonCode
        '
        Me.lblShikuchosonCode.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.lblShikuchosonCode.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShikuchosonCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShikuchosonCode.Location = New System.Drawing.Point(330, 16)
        Me.lblShikuchosonCode.Name = "lblShikuchosonCode"
        Me.lblShikuchosonCode.Size = New System.Drawing.Size(83, 20)
        Me.lblShikuchosonCode.TabIndex = 2017
        Me.lblShikuchosonCode.Text = "市町村選択"
        Me.lblShikuchosonCode.Visible = False
        '
        'cboShikuchosonCode
        '
        Me.cboShikuchosonCode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShikuchosonCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShikuchosonCode.Location = New System.Drawing.Point(420, 16)
        Me.cboShikuchosonCode.MaxDropDownItems = 15
        Me.cboShikuchosonCode.MenuCenterEnabled = True
        Me.cboShikuchosonCode.MenuLeftEnabled = True
        Me.cboShikuchosonCode.MenuRightEnabled = True
        Me.cboShikuchosonCode.Name = "cboShikuchosonCode"
        Me.cboShikuchosonCode.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.cboShikuchosonCode.Size = New System.Drawing.Size(198, 20)
        Me.cboShikuchosonCode.TabIndex = 2
        Me.cboShikuchosonCode.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.cboShikuchosonCode.Value = ""
        Me.cboShikuchosonCode.Visible = False
        '
        'frmHtsTreePageBase3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.lblShikuchosonCode)
        Me.Controls.Add(Me.cboShikuchosonCode)
        Me.Controls.Add(Me.lblTodofukenCode)
        Me.Controls.Add(Me.cboTodofukenCode)
        Me.Controls.Add(Me.lblReportNameSub)
        Me.Controls.Add(Me.btnPageDelete)
        Me.Controls.Add(Me.btnPageAdd)
        Me.Controls.Add(Me.lblSlash)
        Me.Controls.Add(Me.lblLastPageNo)
        Me.Controls.Add(Me.lblCurrentPageNo)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Controls.Add(Me.cboChohyoOutput)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblChohyoOutput)
        Me.Controls.Add(Me.btnNextPage)
        Me.Controls.Add(Me.btnPreviousPage)
        Me.Name = "frmHtsTreePageBase3"
        Me.Controls.SetChildIndex(Me.btnPreviousPage, 0)
        Me.Controls.SetChildIndex(Me.btnNextPage, 0)
        Me.Controls.SetChildIndex(Me.lblChohyoOutput, 0)
        Me.Controls.SetChildIndex(Me.pnlMain, 0)
        Me.Controls.SetChildIndex(Me.cboChohyoOutput, 0)
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.lblCurrentPageNo, 0)
        Me.Controls.SetChildIndex(Me.lblLastPageNo, 0)
        Me.Controls.SetChildIndex(Me.lblSlash, 0)
        Me.Controls.SetChildIndex(Me.btnPageAdd, 0)
        Me.Controls.SetChildIndex(Me.btnPageDelete, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.lblReportNameSub, 0)
        Me.Controls.SetChildIndex(Me.cboTodofukenCode, 0)
        Me.Controls.SetChildIndex(Me.lblTodofukenCode, 0)
        Me.Controls.SetChildIndex(Me.cboShikuchosonCode, 0)
        Me.Controls.SetChildIndex(Me.lblShikuchosonCode, 0)
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboChohyoOutput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        CType(Me.cboTodofukenCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboShikuchosonCode, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPreviousPage As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnNextPage As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents lblChohyoOutput As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Protected WithEvents pnlMain As Jalnorex.Pap05.Framework.UI.JalnorexPanel
    Friend WithEvents cboChohyoOutput As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents grpKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
    Friend WithEvents lblKoteiGuide As Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
    Friend WithEvents lblCurrentPageNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblLastPageNo As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblSlash As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents btnPageAdd As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Friend WithEvents btnPageDelete As Jalnorex.Pap05.Framework.UI.JalnorexButton
    Protected WithEvents picReportImage As Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
    Protected WithEvents txtKomonsakiName As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Protected WithEvents txtJigyoNendoTo As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Protected WithEvents txtJigyoNendoFrom As Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
    Friend WithEvents lblReportNameSub As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents lblTodofukenCode As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboTodofukenCode As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
    Friend WithEvents lblShikuchosonCode As Jalnorex.Pap05.Framework.UI.JalnorexLabel
    Friend WithEvents cboShikuchosonCode As Jalnorex.Pap05.Framework.UI.JalnorexComboEditor

End Class
