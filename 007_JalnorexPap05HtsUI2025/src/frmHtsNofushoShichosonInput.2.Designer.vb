Partial Class frmHtsNofushoShichosonInput
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase2

    'メモ: 以下のプロシージャは Windows Form デザイナーで必要です。
    'Windows Form デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsNofushoShichosonInput))
        Dim sheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Me.grpKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox()
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel()
        Me.lblTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.pnlBase = New Jalnorex.Pap05.Framework.UI.JalnorexPanel()
        Me.txtNofuShichoHojinzei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofuShichoGokei = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofuShichoKoumoku = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofuShichoEntaikin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNofuShichoKintowari = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.lblNyuRyokuHuka = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.lblGoukei = New Jalnorex.Pap05.Framework.UI.JalnorexLabel()
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.dgdShichoNoufu = New GrapeCity.Win.ElTabelle.WorkBook()
        Me.shtNofushoShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx()
        Me.JalnorexLine2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine()
        Me.NofuBankNameGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGuide(Me.components)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpKoteiGuide.SuspendLayout()
        Me.pnlBase.SuspendLayout()
        CType(Me.txtNofuShichoHojinzei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuShichoGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuShichoKoumoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuShichoEntaikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNofuShichoKintowari, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.dgdShichoNoufu.SuspendLayout()
        CType(Me.shtNofushoShichoson, System.ComponentModel.ISupportInitialize).BeginInit()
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
        appearance1.ForeColor = System.Drawing.Color.Blue
        Me.grpKoteiGuide.HeaderAppearance = appearance1
        Me.grpKoteiGuide.Location = New System.Drawing.Point(8, 520)
        Me.grpKoteiGuide.Name = "grpKoteiGuide"
        Me.grpKoteiGuide.Size = New System.Drawing.Size(724, 74)
        Me.grpKoteiGuide.TabIndex = 973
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
        Me.lblTitle.Text = "法人市町村民税"
        '
        'pnlBase
        '
        Me.pnlBase.AutoScroll = True
        Me.pnlBase.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.pnlBase.Controls.Add(Me.txtNofuShichoHojinzei)
        Me.pnlBase.Controls.Add(Me.txtNofuShichoGokei)
        Me.pnlBase.Controls.Add(Me.txtNofuShichoKoumoku)
        Me.pnlBase.Controls.Add(Me.txtNofuShichoEntaikin)
        Me.pnlBase.Controls.Add(Me.txtNofuShichoKintowari)
        Me.pnlBase.Controls.Add(Me.lblNyuRyokuHuka)
        Me.pnlBase.Controls.Add(Me.lblGoukei)
        Me.pnlBase.Controls.Add(Me.JalnorexLine1)
        Me.pnlBase.Controls.Add(Me.dgdShichoNoufu)
        Me.pnlBase.Controls.Add(Me.lblTitle)
        Me.pnlBase.Controls.Add(Me.JalnorexLine2)
        Me.pnlBase.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBase.Location = New System.Drawing.Point(0, 0)
        Me.pnlBase.Name = "pnlBase"
        Me.pnlBase.Size = New System.Drawing.Size(836, 489)
        Me.pnlBase.TabIndex = 0
        '
        'txtNofuShichoHojinzei
        '
        Me.txtNofuShichoHojinzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoHojinzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichoHojinzei.ClearAction = GrapeCity.Win.Input.ClearAction.ControlResetValue
        Me.txtNofuShichoHojinzei.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNofuShichoHojinzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoHojinzei.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuShichoHojinzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoHojinzei.DropDown = New GrapeCity.Win.Input.DropDown()
        Me.txtNofuShichoHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichoHojinzei.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoHojinzei.Location = New System.Drawing.Point(639, 178)
        Me.txtNofuShichoHojinzei.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNofuShichoHojinzei.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuShichoHojinzei.Name = "txtNofuShichoHojinzei"
        Me.txtNofuShichoHojinzei.ReadOnly = True
        Me.txtNofuShichoHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CompleteEditAndNextMoveEX, GrapeCity.Win.Input.KeyActions.CompleteEditAndPreviousMoveEX})
        Me.txtNofuShichoHojinzei.SingleBorderColor = System.Drawing.Color.Black
        Me.txtNofuShichoHojinzei.Size = New System.Drawing.Size(155, 22)
        Me.txtNofuShichoHojinzei.Spin = New GrapeCity.Win.Input.Spin()
        Me.txtNofuShichoHojinzei.TabIndex = 1000
        Me.txtNofuShichoHojinzei.TabStop = False
        Me.txtNofuShichoHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuShichoHojinzei.Value = Nothing
        '
        'txtNofuShichoGokei
        '
        Me.txtNofuShichoGokei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoGokei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichoGokei.ClearAction = GrapeCity.Win.Input.ClearAction.ControlResetValue
        Me.txtNofuShichoGokei.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNofuShichoGokei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoGokei.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuShichoGokei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoGokei.DropDown = New GrapeCity.Win.Input.DropDown()
        Me.txtNofuShichoGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichoGokei.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoGokei.Location = New System.Drawing.Point(639, 262)
        Me.txtNofuShichoGokei.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNofuShichoGokei.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuShichoGokei.Name = "txtNofuShichoGokei"
        Me.txtNofuShichoGokei.ReadOnly = True
        Me.txtNofuShichoGokei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CompleteEditAndNextMoveEX, GrapeCity.Win.Input.KeyActions.CompleteEditAndPreviousMoveEX})
        Me.txtNofuShichoGokei.SingleBorderColor = System.Drawing.Color.Black
        Me.txtNofuShichoGokei.Size = New System.Drawing.Size(155, 22)
        Me.txtNofuShichoGokei.Spin = New GrapeCity.Win.Input.Spin()
        Me.txtNofuShichoGokei.TabIndex = 1004
        Me.txtNofuShichoGokei.TabStop = False
        Me.txtNofuShichoGokei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuShichoGokei.Value = Nothing
        '
        'txtNofuShichoKoumoku
        '
        Me.txtNofuShichoKoumoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoKoumoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichoKoumoku.ClearAction = GrapeCity.Win.Input.ClearAction.ControlResetValue
        Me.txtNofuShichoKoumoku.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNofuShichoKoumoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoKoumoku.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuShichoKoumoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoKoumoku.DropDown = New GrapeCity.Win.Input.DropDown()
        Me.txtNofuShichoKoumoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichoKoumoku.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoKoumoku.Location = New System.Drawing.Point(639, 241)
        Me.txtNofuShichoKoumoku.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNofuShichoKoumoku.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuShichoKoumoku.Name = "txtNofuShichoKoumoku"
        Me.txtNofuShichoKoumoku.ReadOnly = True
        Me.txtNofuShichoKoumoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CompleteEditAndNextMoveEX, GrapeCity.Win.Input.KeyActions.CompleteEditAndPreviousMoveEX})
        Me.txtNofuShichoKoumoku.SingleBorderColor = System.Drawing.Color.Black
        Me.txtNofuShichoKoumoku.Size = New System.Drawing.Size(155, 22)
        Me.txtNofuShichoKoumoku.Spin = New GrapeCity.Win.Input.Spin()
        Me.txtNofuShichoKoumoku.TabIndex = 1003
        Me.txtNofuShichoKoumoku.TabStop = False
        Me.txtNofuShichoKoumoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuShichoKoumoku.Value = Nothing
        '
        'txtNofuShichoEntaikin
        '
        Me.txtNofuShichoEntaikin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoEntaikin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichoEntaikin.ClearAction = GrapeCity.Win.Input.ClearAction.ControlResetValue
        Me.txtNofuShichoEntaikin.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNofuShichoEntaikin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoEntaikin.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuShichoEntaikin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoEntaikin.DropDown = New GrapeCity.Win.Input.DropDown()
        Me.txtNofuShichoEntaikin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichoEntaikin.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoEntaikin.Location = New System.Drawing.Point(639, 220)
        Me.txtNofuShichoEntaikin.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNofuShichoEntaikin.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuShichoEntaikin.Name = "txtNofuShichoEntaikin"
        Me.txtNofuShichoEntaikin.ReadOnly = True
        Me.txtNofuShichoEntaikin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CompleteEditAndNextMoveEX, GrapeCity.Win.Input.KeyActions.CompleteEditAndPreviousMoveEX})
        Me.txtNofuShichoEntaikin.SingleBorderColor = System.Drawing.Color.Black
        Me.txtNofuShichoEntaikin.Size = New System.Drawing.Size(155, 22)
        Me.txtNofuShichoEntaikin.Spin = New GrapeCity.Win.Input.Spin()
        Me.txtNofuShichoEntaikin.TabIndex = 1002
        Me.txtNofuShichoEntaikin.TabStop = False
        Me.txtNofuShichoEntaikin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuShichoEntaikin.Value = Nothing
        '
        'txtNofuShichoKintowari
        '
        Me.txtNofuShichoKintowari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoKintowari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuShichoKintowari.ClearAction = GrapeCity.Win.Input.ClearAction.ControlResetValue
        Me.txtNofuShichoKintowari.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtNofuShichoKintowari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuShichoKintowari.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNofuShichoKintowari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoKintowari.DropDown = New GrapeCity.Win.Input.DropDown()
        Me.txtNofuShichoKintowari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuShichoKintowari.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNofuShichoKintowari.Location = New System.Drawing.Point(639, 199)
        Me.txtNofuShichoKintowari.MaxValue = New Decimal(New Integer() {1316134911, 2328, 0, 0})
        Me.txtNofuShichoKintowari.MinValue = New Decimal(New Integer() {1316134911, 2328, 0, -2147483648})
        Me.txtNofuShichoKintowari.Name = "txtNofuShichoKintowari"
        Me.txtNofuShichoKintowari.ReadOnly = True
        Me.txtNofuShichoKintowari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.CompleteEditAndNextMoveEX, GrapeCity.Win.Input.KeyActions.CompleteEditAndPreviousMoveEX})
        Me.txtNofuShichoKintowari.SingleBorderColor = System.Drawing.Color.Black
        Me.txtNofuShichoKintowari.Size = New System.Drawing.Size(155, 22)
        Me.txtNofuShichoKintowari.Spin = New GrapeCity.Win.Input.Spin()
        Me.txtNofuShichoKintowari.TabIndex = 1001
        Me.txtNofuShichoKintowari.TabStop = False
        Me.txtNofuShichoKintowari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuShichoKintowari.Value = Nothing
        '
        'lblNyuRyokuHuka
        '
        Me.lblNyuRyokuHuka.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNyuRyokuHuka.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNyuRyokuHuka.Location = New System.Drawing.Point(639, 52)
        Me.lblNyuRyokuHuka.Name = "lblNyuRyokuHuka"
        Me.lblNyuRyokuHuka.Size = New System.Drawing.Size(155, 127)
        Me.lblNyuRyokuHuka.TabIndex = 997
        '
        'lblGoukei
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Bottom"
        Me.lblGoukei.Appearance = appearance2
        Me.lblGoukei.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblGoukei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblGoukei.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGoukei.Location = New System.Drawing.Point(639, 31)
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Size = New System.Drawing.Size(155, 22)
        Me.lblGoukei.TabIndex = 996
        Me.lblGoukei.Text = "合計"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.White
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Inset
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(638, 30)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(157, 255)
        Me.JalnorexLine1.TabIndex = 980
        Me.JalnorexLine1.TabStop = False
        '
        'dgdShichoNoufu
        '
        Me.dgdShichoNoufu.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgdShichoNoufu.Controls.Add(Me.shtNofushoShichoson)
        Me.dgdShichoNoufu.Location = New System.Drawing.Point(10, 32)
        Me.dgdShichoNoufu.Name = "dgdShichoNoufu"
        Me.dgdShichoNoufu.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgdShichoNoufu.ShowTabs = False
        Me.dgdShichoNoufu.Size = New System.Drawing.Size(627, 392)
        Me.dgdShichoNoufu.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdShichoNoufu.TabIndex = 555
        Me.dgdShichoNoufu.TabsAreaWidth = 0
        Me.dgdShichoNoufu.TabStyle = GrapeCity.Win.ElTabelle.TabStyle.[Single]
        Me.dgdShichoNoufu.Tag = ""
        '
        'shtNofushoShichoson
        '
        Me.shtNofushoShichoson.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtNofushoShichoson.CustomToolTipInfo = sheetToolTipDataCollection1
        Me.shtNofushoShichoson.Data = CType(resources.GetObject("shtNofushoShichoson.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtNofushoShichoson.EnterMoveDirection = Jalnorex.Pap05.Framework.UI.JalnorexSheetEx.Direction.Down
        Me.shtNofushoShichoson.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.SheetHelpKind.F2Only
        Me.shtNofushoShichoson.HoldBackColor = System.Drawing.Color.Empty
        Me.shtNofushoShichoson.HoldForeColor = System.Drawing.Color.Empty
        Me.shtNofushoShichoson.Location = New System.Drawing.Point(0, 0)
        Me.shtNofushoShichoson.Name = "shtNofushoShichoson"
        Me.shtNofushoShichoson.Size = New System.Drawing.Size(627, 375)
        Me.shtNofushoShichoson.TabIndex = 0
        Me.shtNofushoShichoson.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Inset
        Me.JalnorexLine2.LineWidth = 2
        Me.JalnorexLine2.Location = New System.Drawing.Point(8, 30)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(632, 397)
        Me.JalnorexLine2.TabIndex = 999
        Me.JalnorexLine2.TabStop = False
        '
        'NofuBankNameGuide
        '
        Me.NofuBankNameGuide.GuidePosition = Jalnorex.Pap05.Framework.UI.JalnorexGuide.GuidePos.UpperLeft
        Me.NofuBankNameGuide.GuideSize = New System.Drawing.Size(280, 336)
        Me.NofuBankNameGuide.NarrowMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.NofuBankNameGuide.NarrowWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        Me.NofuBankNameGuide.TargetMRowSheetPosition = New GrapeCity.Win.ElTabelle.MPosition(0, 0, 0)
        Me.NofuBankNameGuide.TargetWorkSheetPosition = New GrapeCity.Win.ElTabelle.Position(0, 0)
        '
        'frmHtsNofushoShichosonInput
        '
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Controls.Add(Me.pnlBase)
        Me.Controls.Add(Me.grpKoteiGuide)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmHtsNofushoShichosonInput"
        Me.Controls.SetChildIndex(Me.grpKoteiGuide, 0)
        Me.Controls.SetChildIndex(Me.pnlBase, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        CType(Me.grpKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpKoteiGuide.ResumeLayout(False)
        Me.pnlBase.ResumeLayout(False)
        CType(Me.txtNofuShichoHojinzei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShichoGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShichoKoumoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShichoEntaikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNofuShichoKintowari, System.ComponentModel.ISupportInitialize).EndInit()
        Me.dgdShichoNoufu.ResumeLayout(False)
        CType(Me.shtNofushoShichoson, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
