Partial Class frmHtsB01
    Inherits frmHtsTreePageBase

    '''<summary>
    '''Designer で必要です。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblHiChushoHojinKbn_1
        '
        Me.lblHiChushoHojinKbn_1.TabIndex = 274
        Me.lblHiChushoHojinKbn_1.Text = "同上が1億円以下の普通法人のうち"
        '
        'lblHojinKbn
        '
        Me.lblHojinKbn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinKbn.Location = New System.Drawing.Point(381, 66)
        Me.lblHojinKbn.Name = "lblHojinKbn"
        Me.lblHojinKbn.Size = New System.Drawing.Size(58, 15)
        Me.lblHojinKbn.TabIndex = 978
        Me.lblHojinKbn.Text = "法人区分"
        '
        'pnlShinkokusho
        '
        Me.pnlShinkokusho.Controls.Add(Me.cboChihoHojinzeiShinkokusho)
        Me.pnlShinkokusho.Controls.Add(Me.cboHojinzeiShinkokusho)
        Me.pnlShinkokusho.Controls.Add(Me.lblHojinzeiShinkokusho_1)
        Me.pnlShinkokusho.Controls.Add(Me.pnlTekiyogakuTeishutsuKbn)
        Me.pnlShinkokusho.Controls.Add(Me.LocalCorporateTaxReturnLabel1)
        Me.pnlShinkokusho.Controls.Add(Me.txtChukanCalcDateTo)
        Me.pnlShinkokusho.Controls.Add(Me.txtChukanCalcDateFrom)
        Me.pnlShinkokusho.Controls.Add(Me.txtToJigyoNendo)
        Me.pnlShinkokusho.Controls.Add(Me.txtFromJigyoNendo)
        Me.pnlShinkokusho.Controls.Add(Me.pnlZeirishiho30Jo)
        Me.pnlShinkokusho.Controls.Add(Me.InterimCalcDateLabel2)
        Me.pnlShinkokusho.Controls.Add(Me.InterimCalcDateLabel1)
        Me.pnlShinkokusho.Controls.Add(Me.LocalCorporateTaxReturnLabel2)
        Me.pnlShinkokusho.Controls.Add(Me.lblHojinzeiShinkokusho_2)
        Me.pnlShinkokusho.Location = New System.Drawing.Point(0, 347)
        Me.pnlShinkokusho.Name = "pnlShinkokusho"
        Me.pnlShinkokusho.Size = New System.Drawing.Size(805, 112)
        Me.pnlShinkokusho.TabIndex = 2
        '
        'cboChihoHojinzeiShinkokusho
        '
        Me.cboChihoHojinzeiShinkokusho.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboChihoHojinzeiShinkokusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Advanced
        Me.cboChihoHojinzeiShinkokusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboChihoHojinzeiShinkokusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboChihoHojinzeiShinkokusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, " 確  定 ", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, " 中  間 ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboChihoHojinzeiShinkokusho.Location = New System.Drawing.Point(377, 36)
        Me.cboChihoHojinzeiShinkokusho.Name = "cboChihoHojinzeiShinkokusho"
        Me.cboChihoHojinzeiShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.cboChihoHojinzeiShinkokusho.Size = New System.Drawing.Size(77, 25)
        Me.cboChihoHojinzeiShinkokusho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.cboChihoHojinzeiShinkokusho.TabIndex = 3
        Me.cboChihoHojinzeiShinkokusho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboChihoHojinzeiShinkokusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboChihoHojinzeiShinkokusho.Value = ""
        '
        'cboHojinzeiShinkokusho
        '
        Me.cboHojinzeiShinkokusho.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboHojinzeiShinkokusho.ControlEffect = GrapeCity.Win.Input.ControlEffect.Advanced
        Me.cboHojinzeiShinkokusho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboHojinzeiShinkokusho.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHojinzeiShinkokusho.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, " 確  定 ", Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "修正確定", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, " 中  間 ", Nothing, "2", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboHojinzeiShinkokusho.Location = New System.Drawing.Point(377, 10)
        Me.cboHojinzeiShinkokusho.Name = "cboHojinzeiShinkokusho"
        Me.cboHojinzeiShinkokusho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.cboHojinzeiShinkokusho.Size = New System.Drawing.Size(77, 25)
        Me.cboHojinzeiShinkokusho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.cboHojinzeiShinkokusho.TabIndex = 2
        Me.cboHojinzeiShinkokusho.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboHojinzeiShinkokusho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboHojinzeiShinkokusho.Value = ""
        '
        'lblHojinzeiShinkokusho_1
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblHojinzeiShinkokusho_1.Appearance = Appearance37
        Me.lblHojinzeiShinkokusho_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiShinkokusho_1.JustifyFull = True
        Me.lblHojinzeiShinkokusho_1.Location = New System.Drawing.Point(153, 13)
        Me.lblHojinzeiShinkokusho_1.Name = "lblHojinzeiShinkokusho_1"
        Me.lblHojinzeiShinkokusho_1.Size = New System.Drawing.Size(225, 21)
        Me.lblHojinzeiShinkokusho_1.TabIndex = 72
        Me.lblHojinzeiShinkokusho_1.Text = "事業年度分の法人税"
        '
        'pnlTekiyogakuTeishutsuKbn
        '
        Me.pnlTekiyogakuTeishutsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.lblTekiyogakuTeishutsuKbn)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.JalnorexLine132)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.JalnorexLine111)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.JalnorexLine106)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.JalnorexLine93)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.JalnorexLine138)
        Me.pnlTekiyogakuTeishutsuKbn.Controls.Add(Me.txtTekiyogakuTeishutsuKbn)
        Me.pnlTekiyogakuTeishutsuKbn.Location = New System.Drawing.Point(675, 7)
        Me.pnlTekiyogakuTeishutsuKbn.Name = "pnlTekiyogakuTeishutsuKbn"
        Me.pnlTekiyogakuTeishutsuKbn.Size = New System.Drawing.Size(130, 31)
        Me.pnlTekiyogakuTeishutsuKbn.TabIndex = 7
        '
        'lblTekiyogakuTeishutsuKbn
        '
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblTekiyogakuTeishutsuKbn.Appearance = Appearance38
        Me.lblTekiyogakuTeishutsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyogakuTeishutsuKbn.Location = New System.Drawing.Point(2, 3)
        Me.lblTekiyogakuTeishutsuKbn.Name = "lblTekiyogakuTeishutsuKbn"
        Me.lblTekiyogakuTeishutsuKbn.Size = New System.Drawing.Size(84, 26)
        Me.lblTekiyogakuTeishutsuKbn.TabIndex = 46
        Me.lblTekiyogakuTeishutsuKbn.Text = "適用額明細書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "提出の有無"
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine132.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine132.LineWidth = 2
        Me.JalnorexLine132.Location = New System.Drawing.Point(128, 2)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(2, 27)
        Me.JalnorexLine132.TabIndex = 50
        Me.JalnorexLine132.TabStop = False
        '
        'JalnorexLine111
        '
        Me.JalnorexLine111.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine111.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine111.LineWidth = 2
        Me.JalnorexLine111.Location = New System.Drawing.Point(0, 2)
        Me.JalnorexLine111.Name = "JalnorexLine111"
        Me.JalnorexLine111.Size = New System.Drawing.Size(2, 27)
        Me.JalnorexLine111.TabIndex = 49
        Me.JalnorexLine111.TabStop = False
        '
        'JalnorexLine106
        '
        Me.JalnorexLine106.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine106.LineWidth = 2
        Me.JalnorexLine106.Location = New System.Drawing.Point(0, 29)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(130, 2)
        Me.JalnorexLine106.TabIndex = 48
        Me.JalnorexLine106.TabStop = False
        '
        'JalnorexLine93
        '
        Me.JalnorexLine93.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine93.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine93.LineWidth = 2
        Me.JalnorexLine93.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine93.Name = "JalnorexLine93"
        Me.JalnorexLine93.Size = New System.Drawing.Size(130, 2)
        Me.JalnorexLine93.TabIndex = 47
        Me.JalnorexLine93.TabStop = False
        '
        'JalnorexLine138
        '
        Me.JalnorexLine138.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine138.Location = New System.Drawing.Point(86, 1)
        Me.JalnorexLine138.Name = "JalnorexLine138"
        Me.JalnorexLine138.Size = New System.Drawing.Size(1, 29)
        Me.JalnorexLine138.TabIndex = 8
        Me.JalnorexLine138.TabStop = False
        '
        'txtTekiyogakuTeishutsuKbn
        '
        Me.txtTekiyogakuTeishutsuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyogakuTeishutsuKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTekiyogakuTeishutsuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtTekiyogakuTeishutsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTekiyogakuTeishutsuKbn.Location = New System.Drawing.Point(86, 1)
        Me.txtTekiyogakuTeishutsuKbn.MaxLength = 8
        Me.txtTekiyogakuTeishutsuKbn.Name = "txtTekiyogakuTeishutsuKbn"
        Me.txtTekiyogakuTeishutsuKbn.ReadOnly = True
        Me.txtTekiyogakuTeishutsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtTekiyogakuTeishutsuKbn.Size = New System.Drawing.Size(43, 29)
        Me.txtTekiyogakuTeishutsuKbn.TabIndex = 0
        Me.txtTekiyogakuTeishutsuKbn.TabStop = False
        Me.txtTekiyogakuTeishutsuKbn.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtTekiyogakuTeishutsuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'LocalCorporateTaxReturnLabel1
        '
        Appearance39.TextVAlignAsString = "Middle"
        Me.LocalCorporateTaxReturnLabel1.Appearance = Appearance39
        Me.LocalCorporateTaxReturnLabel1.Font = New System.Drawing.Font("MS UI Gothic", 13.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LocalCorporateTaxReturnLabel1.JustifyFull = True
        Me.LocalCorporateTaxReturnLabel1.Location = New System.Drawing.Point(153, 38)
        Me.LocalCorporateTaxReturnLabel1.Name = "lblChihoHojinzeiShinkokusho_1"
        Me.LocalCorporateTaxReturnLabel1.Size = New System.Drawing.Size(225, 21)
        Me.LocalCorporateTaxReturnLabel1.TabIndex = 69
        Me.LocalCorporateTaxReturnLabel1.Text = "課税事業年度分の地方法人税"
        '
        'txtChukanCalcDateTo
        '
        Me.txtChukanCalcDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanCalcDateTo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanCalcDateTo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtChukanCalcDateTo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanCalcDateTo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChukanCalcDateTo.DropDownCalendar.Size = New System.Drawing.Size(172, 173)
        Me.txtChukanCalcDateTo.DropDownCalendar.UseHeaderFormat = True
        Me.txtChukanCalcDateTo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanCalcDateTo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChukanCalcDateTo.Location = New System.Drawing.Point(353, 82)
        Me.txtChukanCalcDateTo.Name = "txtChukanCalcDateTo"
        Me.txtChukanCalcDateTo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChukanCalcDateTo.ReadOnly = True
        Me.txtChukanCalcDateTo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtChukanCalcDateTo.Size = New System.Drawing.Size(125, 17)
        Me.txtChukanCalcDateTo.TabIndex = 5
        Me.txtChukanCalcDateTo.TabStop = False
        Me.txtChukanCalcDateTo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChukanCalcDateTo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChukanCalcDateTo.Value = Nothing
        '
        'txtChukanCalcDateFrom
        '
        Me.txtChukanCalcDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanCalcDateFrom.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanCalcDateFrom.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtChukanCalcDateFrom.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanCalcDateFrom.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtChukanCalcDateFrom.DropDownCalendar.Size = New System.Drawing.Size(172, 173)
        Me.txtChukanCalcDateFrom.DropDownCalendar.UseHeaderFormat = True
        Me.txtChukanCalcDateFrom.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanCalcDateFrom.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtChukanCalcDateFrom.Location = New System.Drawing.Point(353, 63)
        Me.txtChukanCalcDateFrom.Name = "txtChukanCalcDateFrom"
        Me.txtChukanCalcDateFrom.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtChukanCalcDateFrom.ReadOnly = True
        Me.txtChukanCalcDateFrom.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtChukanCalcDateFrom.Size = New System.Drawing.Size(125, 17)
        Me.txtChukanCalcDateFrom.TabIndex = 4
        Me.txtChukanCalcDateFrom.TabStop = False
        Me.txtChukanCalcDateFrom.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChukanCalcDateFrom.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChukanCalcDateFrom.Value = Nothing
        '
        'txtToJigyoNendo
        '
        Me.txtToJigyoNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToJigyoNendo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtToJigyoNendo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtToJigyoNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtToJigyoNendo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtToJigyoNendo.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtToJigyoNendo.DropDownCalendar.UseHeaderFormat = True
        Me.txtToJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToJigyoNendo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtToJigyoNendo.Location = New System.Drawing.Point(2, 37)
        Me.txtToJigyoNendo.Name = "txtToJigyoNendo"
        Me.txtToJigyoNendo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtToJigyoNendo.ReadOnly = True
        Me.txtToJigyoNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtToJigyoNendo.Size = New System.Drawing.Size(150, 21)
        Me.txtToJigyoNendo.TabIndex = 1
        Me.txtToJigyoNendo.TabStop = False
        Me.txtToJigyoNendo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtToJigyoNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtToJigyoNendo.Value = Nothing
        '
        'txtFromJigyoNendo
        '
        Me.txtFromJigyoNendo.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromJigyoNendo.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFromJigyoNendo.DisplayFormat = New GrapeCity.Win.Input.DateDisplayFormat("ggg e年M月d日", "", "")
        Me.txtFromJigyoNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, True, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtFromJigyoNendo.DropDownCalendar.HeaderFormat = "ggg e年 M月"
        Me.txtFromJigyoNendo.DropDownCalendar.Size = New System.Drawing.Size(186, 189)
        Me.txtFromJigyoNendo.DropDownCalendar.UseHeaderFormat = True
        Me.txtFromJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromJigyoNendo.Format = New GrapeCity.Win.Input.DateFormat("g. ee年MM月dd日", "", "")
        Me.txtFromJigyoNendo.Location = New System.Drawing.Point(2, 13)
        Me.txtFromJigyoNendo.Name = "txtFromJigyoNendo"
        Me.txtFromJigyoNendo.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.txtFromJigyoNendo.ReadOnly = True
        Me.txtFromJigyoNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtFromJigyoNendo.Size = New System.Drawing.Size(150, 21)
        Me.txtFromJigyoNendo.TabIndex = 0
        Me.txtFromJigyoNendo.TabStop = False
        Me.txtFromJigyoNendo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtFromJigyoNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtFromJigyoNendo.Value = Nothing
        '
        'pnlZeirishiho30Jo
        '
        Me.pnlZeirishiho30Jo.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeirishiho30Jo.Controls.Add(Me.lblZeirishiho33Jo2)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.lblZeirishiho30Jo)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine9)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine137)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine51)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine49)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine50)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine48)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.cboZeirishiho33Jo2)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.JalnorexLine25)
        Me.pnlZeirishiho30Jo.Controls.Add(Me.cboZeirishiho30Jo)
        Me.pnlZeirishiho30Jo.Location = New System.Drawing.Point(515, 36)
        Me.pnlZeirishiho30Jo.Name = "pnlZeirishiho30Jo"
        Me.pnlZeirishiho30Jo.Size = New System.Drawing.Size(290, 32)
        Me.pnlZeirishiho30Jo.TabIndex = 8
        '
        'lblZeirishiho33Jo2
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZeirishiho33Jo2.Appearance = Appearance40
        Me.lblZeirishiho33Jo2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiho33Jo2.Location = New System.Drawing.Point(146, 3)
        Me.lblZeirishiho33Jo2.Name = "lblZeirishiho33Jo2"
        Me.lblZeirishiho33Jo2.Size = New System.Drawing.Size(100, 27)
        Me.lblZeirishiho33Jo2.TabIndex = 48
        Me.lblZeirishiho33Jo2.Text = "税理士法第33条の2の書面提出有"
        '
        'lblZeirishiho30Jo
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblZeirishiho30Jo.Appearance = Appearance41
        Me.lblZeirishiho30Jo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiho30Jo.Location = New System.Drawing.Point(2, 3)
        Me.lblZeirishiho30Jo.Name = "lblZeirishiho30Jo"
        Me.lblZeirishiho30Jo.Size = New System.Drawing.Size(100, 27)
        Me.lblZeirishiho30Jo.TabIndex = 47
        Me.lblZeirishiho30Jo.Text = "税理士法第30条の書 面 提 出 有"
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.Dock = System.Windows.Forms.DockStyle.Top
        Me.JalnorexLine9.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine9.LineWidth = 2
        Me.JalnorexLine9.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(286, 2)
        Me.JalnorexLine9.TabIndex = 8
        Me.JalnorexLine9.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.Dock = System.Windows.Forms.DockStyle.Right
        Me.JalnorexLine137.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine137.LineWidth = 2
        Me.JalnorexLine137.Location = New System.Drawing.Point(288, 0)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(2, 30)
        Me.JalnorexLine137.TabIndex = 49
        Me.JalnorexLine137.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine51.Location = New System.Drawing.Point(246, 1)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(1, 31)
        Me.JalnorexLine51.TabIndex = 15
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine49.Location = New System.Drawing.Point(102, 1)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(1, 31)
        Me.JalnorexLine49.TabIndex = 13
        Me.JalnorexLine49.TabStop = False
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine50.Location = New System.Drawing.Point(145, 1)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(1, 31)
        Me.JalnorexLine50.TabIndex = 14
        Me.JalnorexLine50.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.LineWidth = 2
        Me.JalnorexLine48.Location = New System.Drawing.Point(2, 30)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(288, 2)
        Me.JalnorexLine48.TabIndex = 9
        Me.JalnorexLine48.TabStop = False
        '
        'cboZeirishiho33Jo2
        '
        Me.cboZeirishiho33Jo2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboZeirishiho33Jo2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Advanced
        Me.cboZeirishiho33Jo2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboZeirishiho33Jo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeirishiho33Jo2.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeirishiho33Jo2.Location = New System.Drawing.Point(246, 0)
        Me.cboZeirishiho33Jo2.Name = "cboZeirishiho33Jo2"
        Me.cboZeirishiho33Jo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.cboZeirishiho33Jo2.Size = New System.Drawing.Size(44, 32)
        Me.cboZeirishiho33Jo2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.cboZeirishiho33Jo2.TabIndex = 1
        Me.cboZeirishiho33Jo2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboZeirishiho33Jo2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboZeirishiho33Jo2.Value = ""
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.Dock = System.Windows.Forms.DockStyle.Left
        Me.JalnorexLine25.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.LineWidth = 2
        Me.JalnorexLine25.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(2, 32)
        Me.JalnorexLine25.TabIndex = 12
        Me.JalnorexLine25.TabStop = False
        '
        'cboZeirishiho30Jo
        '
        Me.cboZeirishiho30Jo.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.cboZeirishiho30Jo.ControlEffect = GrapeCity.Win.Input.ControlEffect.Advanced
        Me.cboZeirishiho30Jo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.cboZeirishiho30Jo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeirishiho30Jo.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0, Nothing, Nothing, Nothing, "0", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True), New GrapeCity.Win.Input.ComboItem(0, Nothing, "○", Nothing, "1", System.Drawing.Color.Transparent, True, System.Drawing.Color.Empty, Nothing, True)})
        Me.cboZeirishiho30Jo.Location = New System.Drawing.Point(102, 0)
        Me.cboZeirishiho30Jo.Name = "cboZeirishiho30Jo"
        Me.cboZeirishiho30Jo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.cboZeirishiho30Jo.Size = New System.Drawing.Size(44, 32)
        Me.cboZeirishiho30Jo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.cboZeirishiho30Jo.TabIndex = 0
        Me.cboZeirishiho30Jo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboZeirishiho30Jo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.cboZeirishiho30Jo.Value = ""
        '
        'InterimCalcDateLabel2
        '
        Me.InterimCalcDateLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.InterimCalcDateLabel2.Location = New System.Drawing.Point(255, 67)
        Me.InterimCalcDateLabel2.Name = "lblChukanCalcDate_2"
        Me.InterimCalcDateLabel2.Size = New System.Drawing.Size(97, 27)
        Me.InterimCalcDateLabel2.TabIndex = 64
        Me.InterimCalcDateLabel2.Text = "中間申告の場合の計　算　期　間"
        '
        'InterimCalcDateLabel1
        '
        Me.InterimCalcDateLabel1.Font = New System.Drawing.Font("NSimSun", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterimCalcDateLabel1.Location = New System.Drawing.Point(218, 64)
        Me.InterimCalcDateLabel1.Name = "lblChukanCalcDate_1"
        Me.InterimCalcDateLabel1.Size = New System.Drawing.Size(300, 34)
        Me.InterimCalcDateLabel1.TabIndex = 65
        Me.InterimCalcDateLabel1.Text = "（　　　　　　）"
        '
        'LocalCorporateTaxReturnLabel2
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.LocalCorporateTaxReturnLabel2.Appearance = Appearance42
        Me.LocalCorporateTaxReturnLabel2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LocalCorporateTaxReturnLabel2.Location = New System.Drawing.Point(450, 38)
        Me.LocalCorporateTaxReturnLabel2.Name = "lblChihoHojinzeiShinkokusho_2"
        Me.LocalCorporateTaxReturnLabel2.Size = New System.Drawing.Size(72, 21)
        Me.LocalCorporateTaxReturnLabel2.TabIndex = 71
        Me.LocalCorporateTaxReturnLabel2.Text = "申告書"
        '
        'lblHojinzeiShinkokusho_2
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblHojinzeiShinkokusho_2.Appearance = Appearance43
        Me.lblHojinzeiShinkokusho_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiShinkokusho_2.Location = New System.Drawing.Point(450, 13)
        Me.lblHojinzeiShinkokusho_2.Name = "lblHojinzeiShinkokusho_2"
        Me.lblHojinzeiShinkokusho_2.Size = New System.Drawing.Size(72, 21)
        Me.lblHojinzeiShinkokusho_2.TabIndex = 73
        Me.lblHojinzeiShinkokusho_2.Text = "申告書"
        '
        'pnlZeirishiName
        '
        Me.pnlZeirishiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlZeirishiName.Controls.Add(Me.txtJimushoName)
        Me.pnlZeirishiName.Controls.Add(Me.JalnorexLine136)
        Me.pnlZeirishiName.Controls.Add(Me.txtZeirishiName)
        Me.pnlZeirishiName.Controls.Add(Me.JalnorexLine130)
        Me.pnlZeirishiName.Controls.Add(Me.JalnorexLine123)
        Me.pnlZeirishiName.Controls.Add(Me.JalnorexLine97)
        Me.pnlZeirishiName.Controls.Add(Me.JalnorexLine94)
        Me.pnlZeirishiName.Controls.Add(Me.lblZeirishiName)
        Me.pnlZeirishiName.Location = New System.Drawing.Point(363, 1670)
        Me.pnlZeirishiName.Name = "pnlZeirishiName"
        Me.pnlZeirishiName.Size = New System.Drawing.Size(407, 43)
        Me.pnlZeirishiName.TabIndex = 18
        '
        'txtJimushoName
        '
        Me.txtJimushoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Hidden, System.Windows.Forms.FlatStyle.System)
        Me.txtJimushoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJimushoName.HighlightText = True
        Me.txtJimushoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJimushoName.Location = New System.Drawing.Point(68, 3)
        Me.txtJimushoName.MaxLength = 40
        Me.txtJimushoName.Name = "txtJimushoName"
        Me.txtJimushoName.ReadOnly = True
        Me.txtJimushoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.FocusNext, GrapeCity.Win.Input.KeyActions.FocusPrevious})
        Me.txtJimushoName.Size = New System.Drawing.Size(335, 18)
        Me.txtJimushoName.TabIndex = 0
        Me.txtJimushoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine136.Location = New System.Drawing.Point(65, 1)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine136.TabIndex = 520
        Me.JalnorexLine136.TabStop = False
        '
    End Sub

End Class
