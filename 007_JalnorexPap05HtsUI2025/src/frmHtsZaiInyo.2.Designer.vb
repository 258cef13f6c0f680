Partial Class frmHtsZaiInyo
    Inherits Framework.UI.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SheetToolTipDataCollection1 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsZaiInyo))
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection2 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection3 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection4 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection5 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection6 As Framework.Data.SheetToolTipDataCollection = New Framework.Data.SheetToolTipDataCollection
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexHeaderControl1 = New Jalnorex.Pap05.Framework.UI.JalnorexHeaderControl
        Me.JalnorexFunctionControl1 = New Jalnorex.Pap05.Framework.UI.JalnorexFunctionControl
        Me.dgdKamoku = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.btnTsuika = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.lblKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.JalnorexStatusBar1 = New Jalnorex.Pap05.Framework.UI.JalnorexStatusBar
        Me.pnlScroll = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblZaiNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbZaiNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnClearZaiNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdZaiNozeiJutoKin = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtZaiNozeiJutoKin = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.cboZaiNozeiJutoKinInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboZaiNozeiJutoKinNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblZaiUriage = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbZaiUriage = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.cboZaiUriageInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboZaiUriageNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblKosaihiKanjoKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKosaihiKanjoKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnClearKosaihiKanjoKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdKosaihiKanjoKamoku = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKosaihiKanjoKamoku = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.cboKosaihiKanjoKamokuInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboKosaihiKanjoKamokuNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblKashidaoreKanjo = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbKashidaoreKanjo = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnClearKashidaoreKanjo = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdKashidaoreKanjo = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKashidaoreKanjo = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.cboKashidaoreKanjoInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboKashidaoreKanjoNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.lblHenpinChoseiHikiate = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKashidaoreHikiateSonyu = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTokiRieki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.gpbHenpinChoseiHikiate = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnClearHenpinChoseiHikiate = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdHenpinChoseiHikiate = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtHenpinChoseiHikiate = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.cboHenpinChoseiHikiateInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboHenpinChoseiHikiateNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.gpbTokiRieki = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.cboTokiRiekiInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboTokiRiekiNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.gpbKashidaoreHikiateSonyu = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.btnClearKashidaoreHikiateSonyu = New Jalnorex.Pap05.Framework.UI.JalnorexButton
        Me.dgdKashidaoreHikiateSonyu = New GrapeCity.Win.ElTabelle.WorkBook
        Me.shtKashidaoreHikiateSonyu = New Jalnorex.Pap05.Framework.UI.JalnorexSheetEx
        Me.cboKashidaoreHikiateSonyuInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.cboKashidaoreHikiateSonyuNotInyo = New Jalnorex.Pap05.Framework.UI.JalnorexRadioButton
        Me.gpbKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexGroupBox
        Me.lblKoteiGuide = New Jalnorex.Pap05.Framework.UI.JalnorexTransparentLabel
        Me.picKomonsakiKabunushi = New Jalnorex.Pap05.Framework.UI.JalnorexPictureBox
        Me.lblKomonsaki = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblKomonsakiName = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.dgdKamoku.SuspendLayout()
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlScroll.SuspendLayout()
        CType(Me.gpbZaiNozeiJutoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZaiNozeiJutoKin.SuspendLayout()
        Me.dgdZaiNozeiJutoKin.SuspendLayout()
        CType(Me.shtZaiNozeiJutoKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbZaiUriage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbZaiUriage.SuspendLayout()
        CType(Me.gpbKosaihiKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKosaihiKanjoKamoku.SuspendLayout()
        Me.dgdKosaihiKanjoKamoku.SuspendLayout()
        CType(Me.shtKosaihiKanjoKamoku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKashidaoreKanjo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKashidaoreKanjo.SuspendLayout()
        Me.dgdKashidaoreKanjo.SuspendLayout()
        CType(Me.shtKashidaoreKanjo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbHenpinChoseiHikiate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbHenpinChoseiHikiate.SuspendLayout()
        Me.dgdHenpinChoseiHikiate.SuspendLayout()
        CType(Me.shtHenpinChoseiHikiate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbTokiRieki, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbTokiRieki.SuspendLayout()
        CType(Me.gpbKashidaoreHikiateSonyu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKashidaoreHikiateSonyu.SuspendLayout()
        Me.dgdKashidaoreHikiateSonyu.SuspendLayout()
        CType(Me.shtKashidaoreHikiateSonyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gpbKoteiGuide.SuspendLayout()
        Me.SuspendLayout()
        '
        'JalnorexHeaderControl1
        '
        Me.JalnorexHeaderControl1.ActiveSubSystem = ""
        Me.JalnorexHeaderControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.JalnorexHeaderControl1.BackColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.ColumnColor = System.Drawing.Color.White
        Me.JalnorexHeaderControl1.IsKanendo = False
        Me.JalnorexHeaderControl1.KanendoImage = Nothing
        Me.JalnorexHeaderControl1.KomonKubun = 1
        Me.JalnorexHeaderControl1.KomonName = ""
        Me.JalnorexHeaderControl1.KomonNumber = ""
        Me.JalnorexHeaderControl1.KubunColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexHeaderControl1.Name = "JalnorexHeaderControl1"
        Me.JalnorexHeaderControl1.NendoFrom = ""
        Me.JalnorexHeaderControl1.NendoTo = ""
        Me.JalnorexHeaderControl1.Size = New System.Drawing.Size(1016, 36)
        Me.JalnorexHeaderControl1.SubSystemColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexHeaderControl1.TabIndex = 0
        Me.JalnorexHeaderControl1.TabStop = False
        '
        'JalnorexFunctionControl1
        '
        Me.JalnorexFunctionControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.JalnorexFunctionControl1.F10KeyText = "引用開始"
        Me.JalnorexFunctionControl1.F10ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F11KeyText = Nothing
        Me.JalnorexFunctionControl1.F11ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F12KeyText = "終了"
        Me.JalnorexFunctionControl1.F12ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F1ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F2KeyText = Nothing
        Me.JalnorexFunctionControl1.F2ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F3KeyText = Nothing
        Me.JalnorexFunctionControl1.F3ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F4Enabled = True
        Me.JalnorexFunctionControl1.F4KeyText = Nothing
        Me.JalnorexFunctionControl1.F4ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F5KeyText = Nothing
        Me.JalnorexFunctionControl1.F5ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F6KeyText = Nothing
        Me.JalnorexFunctionControl1.F6ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F7KeyText = Nothing
        Me.JalnorexFunctionControl1.F7ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F8KeyText = "財務ﾃﾞｰﾀ選　　択"
        Me.JalnorexFunctionControl1.F8ToolTipText = Nothing
        Me.JalnorexFunctionControl1.F9KeyText = Nothing
        Me.JalnorexFunctionControl1.F9ToolTipText = Nothing
        Me.JalnorexFunctionControl1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexFunctionControl1.Location = New System.Drawing.Point(0, 635)
        Me.JalnorexFunctionControl1.Name = "JalnorexFunctionControl1"
        Me.JalnorexFunctionControl1.SF10KeyText = Nothing
        Me.JalnorexFunctionControl1.SF11KeyText = Nothing
        Me.JalnorexFunctionControl1.SF12KeyText = "全終了"
        Me.JalnorexFunctionControl1.SF1KeyText = Nothing
        Me.JalnorexFunctionControl1.SF2KeyText = Nothing
        Me.JalnorexFunctionControl1.SF3KeyText = Nothing
        Me.JalnorexFunctionControl1.SF4KeyText = Nothing
        Me.JalnorexFunctionControl1.SF5KeyText = Nothing
        Me.JalnorexFunctionControl1.SF6KeyText = Nothing
        Me.JalnorexFunctionControl1.SF7KeyText = Nothing
        Me.JalnorexFunctionControl1.SF8KeyText = Nothing
        Me.JalnorexFunctionControl1.SF9KeyText = Nothing
        Me.JalnorexFunctionControl1.Size = New System.Drawing.Size(1016, 38)
        Me.JalnorexFunctionControl1.TabIndex = 1
        Me.JalnorexFunctionControl1.TabStop = False
        '
        'dgdKamoku
        '
        Me.dgdKamoku.Controls.Add(Me.shtKamoku)
        Me.dgdKamoku.Location = New System.Drawing.Point(15, 76)
        Me.dgdKamoku.Name = "dgdKamoku"
        Me.dgdKamoku.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgdKamoku.ShowTabs = False
        Me.dgdKamoku.Size = New System.Drawing.Size(320, 462)
        Me.dgdKamoku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKamoku.TabIndex = 0
        '
        'shtKamoku
        '
        Me.shtKamoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKamoku.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtKamoku.Data = CType(resources.GetObject("shtKamoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKamoku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtKamoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKamoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKamoku.Location = New System.Drawing.Point(2, 2)
        Me.shtKamoku.Name = "shtKamoku"
        Me.shtKamoku.Size = New System.Drawing.Size(299, 458)
        Me.shtKamoku.TabIndex = 0
        Me.shtKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'btnTsuika
        '
        Me.btnTsuika.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnTsuika.ExecuteEnterClick = False
        Me.btnTsuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTsuika.Location = New System.Drawing.Point(344, 296)
        Me.btnTsuika.Name = "btnTsuika"
        Me.btnTsuika.Size = New System.Drawing.Size(60, 30)
        Me.btnTsuika.TabIndex = 1
        Me.btnTsuika.Text = "追 加"
        Me.btnTsuika.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'lblKamoku
        '
        Me.lblKamoku.BackColor = System.Drawing.SystemColors.Control
        Me.lblKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKamoku.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKamoku.Location = New System.Drawing.Point(8, 54)
        Me.lblKamoku.Name = "lblKamoku"
        Me.lblKamoku.Size = New System.Drawing.Size(100, 16)
        Me.lblKamoku.TabIndex = 738
        Me.lblKamoku.TabStop = False
        Me.lblKamoku.Text = "<<科目一覧>>"
        Me.lblKamoku.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'JalnorexStatusBar1
        '
        Me.JalnorexStatusBar1.Location = New System.Drawing.Point(0, 673)
        Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"
        Me.JalnorexStatusBar1.Size = New System.Drawing.Size(1016, 23)
        Me.JalnorexStatusBar1.StatusPanelLoad = ""
        Me.JalnorexStatusBar1.TabIndex = 739
        '
        'pnlScroll
        '
        Me.pnlScroll.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlScroll.AutoScroll = True
        Me.pnlScroll.Controls.Add(Me.lblZaiNozeiJutoKin)
        Me.pnlScroll.Controls.Add(Me.gpbZaiNozeiJutoKin)
        Me.pnlScroll.Controls.Add(Me.lblZaiUriage)
        Me.pnlScroll.Controls.Add(Me.gpbZaiUriage)
        Me.pnlScroll.Controls.Add(Me.lblKosaihiKanjoKamoku)
        Me.pnlScroll.Controls.Add(Me.gpbKosaihiKanjoKamoku)
        Me.pnlScroll.Controls.Add(Me.lblKashidaoreKanjo)
        Me.pnlScroll.Controls.Add(Me.gpbKashidaoreKanjo)
        Me.pnlScroll.Controls.Add(Me.lblHenpinChoseiHikiate)
        Me.pnlScroll.Controls.Add(Me.lblKashidaoreHikiateSonyu)
        Me.pnlScroll.Controls.Add(Me.lblTokiRieki)
        Me.pnlScroll.Controls.Add(Me.gpbHenpinChoseiHikiate)
        Me.pnlScroll.Controls.Add(Me.gpbTokiRieki)
        Me.pnlScroll.Controls.Add(Me.gpbKashidaoreHikiateSonyu)
        Me.pnlScroll.Location = New System.Drawing.Point(440, 72)
        Me.pnlScroll.Name = "pnlScroll"
        Me.pnlScroll.Size = New System.Drawing.Size(504, 480)
        Me.pnlScroll.TabIndex = 2
        '
        'lblZaiNozeiJutoKin
        '
        Me.lblZaiNozeiJutoKin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZaiNozeiJutoKin.Location = New System.Drawing.Point(40, 184)
        Me.lblZaiNozeiJutoKin.Name = "lblZaiNozeiJutoKin"
        Me.lblZaiNozeiJutoKin.Size = New System.Drawing.Size(205, 16)
        Me.lblZaiNozeiJutoKin.TabIndex = 753
        Me.lblZaiNozeiJutoKin.Text = "<<納税充当金>> 別表五 (二)"
        '
        'gpbZaiNozeiJutoKin
        '
        Me.gpbZaiNozeiJutoKin.Controls.Add(Me.btnClearZaiNozeiJutoKin)
        Me.gpbZaiNozeiJutoKin.Controls.Add(Me.dgdZaiNozeiJutoKin)
        Me.gpbZaiNozeiJutoKin.Controls.Add(Me.cboZaiNozeiJutoKinInyo)
        Me.gpbZaiNozeiJutoKin.Controls.Add(Me.cboZaiNozeiJutoKinNotInyo)
        Appearance1.ForeColor = System.Drawing.Color.Blue
        Me.gpbZaiNozeiJutoKin.HeaderAppearance = Appearance1
        Me.gpbZaiNozeiJutoKin.Location = New System.Drawing.Point(24, 192)
        Me.gpbZaiNozeiJutoKin.Name = "gpbZaiNozeiJutoKin"
        Me.gpbZaiNozeiJutoKin.Size = New System.Drawing.Size(448, 196)
        Me.gpbZaiNozeiJutoKin.TabIndex = 6
        '
        'btnClearZaiNozeiJutoKin
        '
        Me.btnClearZaiNozeiJutoKin.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClearZaiNozeiJutoKin.ExecuteEnterClick = False
        Me.btnClearZaiNozeiJutoKin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearZaiNozeiJutoKin.Location = New System.Drawing.Point(336, 16)
        Me.btnClearZaiNozeiJutoKin.Name = "btnClearZaiNozeiJutoKin"
        Me.btnClearZaiNozeiJutoKin.Size = New System.Drawing.Size(64, 30)
        Me.btnClearZaiNozeiJutoKin.TabIndex = 8
        Me.btnClearZaiNozeiJutoKin.Text = "クリア"
        Me.btnClearZaiNozeiJutoKin.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdZaiNozeiJutoKin
        '
        Me.dgdZaiNozeiJutoKin.Controls.Add(Me.shtZaiNozeiJutoKin)
        Me.dgdZaiNozeiJutoKin.Location = New System.Drawing.Point(24, 56)
        Me.dgdZaiNozeiJutoKin.Name = "dgdZaiNozeiJutoKin"
        Me.dgdZaiNozeiJutoKin.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdZaiNozeiJutoKin.ShowTabs = False
        Me.dgdZaiNozeiJutoKin.Size = New System.Drawing.Size(402, 122)
        Me.dgdZaiNozeiJutoKin.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdZaiNozeiJutoKin.TabIndex = 9
        '
        'shtZaiNozeiJutoKin
        '
        Me.shtZaiNozeiJutoKin.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtZaiNozeiJutoKin.CustomToolTipInfo = SheetToolTipDataCollection2
        Me.shtZaiNozeiJutoKin.Data = CType(resources.GetObject("shtZaiNozeiJutoKin.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtZaiNozeiJutoKin.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtZaiNozeiJutoKin.HoldBackColor = System.Drawing.Color.Empty
        Me.shtZaiNozeiJutoKin.HoldForeColor = System.Drawing.Color.Empty
        Me.shtZaiNozeiJutoKin.Location = New System.Drawing.Point(2, 2)
        Me.shtZaiNozeiJutoKin.Name = "shtZaiNozeiJutoKin"
        Me.shtZaiNozeiJutoKin.Size = New System.Drawing.Size(398, 118)
        Me.shtZaiNozeiJutoKin.TabIndex = 9
        Me.shtZaiNozeiJutoKin.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboZaiNozeiJutoKinInyo
        '
        Me.cboZaiNozeiJutoKinInyo.Checked = True
        Me.cboZaiNozeiJutoKinInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZaiNozeiJutoKinInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboZaiNozeiJutoKinInyo.Name = "cboZaiNozeiJutoKinInyo"
        Me.cboZaiNozeiJutoKinInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboZaiNozeiJutoKinInyo.TabIndex = 7
        Me.cboZaiNozeiJutoKinInyo.TabStop = True
        Me.cboZaiNozeiJutoKinInyo.Text = "引用する"
        '
        'cboZaiNozeiJutoKinNotInyo
        '
        Me.cboZaiNozeiJutoKinNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZaiNozeiJutoKinNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboZaiNozeiJutoKinNotInyo.Name = "cboZaiNozeiJutoKinNotInyo"
        Me.cboZaiNozeiJutoKinNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboZaiNozeiJutoKinNotInyo.TabIndex = 6
        Me.cboZaiNozeiJutoKinNotInyo.Text = "引用しない"
        '
        'lblZaiUriage
        '
        Me.lblZaiUriage.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZaiUriage.Location = New System.Drawing.Point(40, 24)
        Me.lblZaiUriage.Name = "lblZaiUriage"
        Me.lblZaiUriage.Size = New System.Drawing.Size(217, 16)
        Me.lblZaiUriage.TabIndex = 751
        Me.lblZaiUriage.Text = "<<売上金額>> 別表一"
        '
        'gpbZaiUriage
        '
        Me.gpbZaiUriage.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbZaiUriage.Controls.Add(Me.cboZaiUriageInyo)
        Me.gpbZaiUriage.Controls.Add(Me.cboZaiUriageNotInyo)
        Appearance2.ForeColor = System.Drawing.Color.Blue
        Me.gpbZaiUriage.HeaderAppearance = Appearance2
        Me.gpbZaiUriage.Location = New System.Drawing.Point(24, 32)
        Me.gpbZaiUriage.Name = "gpbZaiUriage"
        Me.gpbZaiUriage.Size = New System.Drawing.Size(288, 48)
        Me.gpbZaiUriage.TabIndex = 2
        '
        'cboZaiUriageInyo
        '
        Me.cboZaiUriageInyo.Checked = True
        Me.cboZaiUriageInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZaiUriageInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboZaiUriageInyo.Name = "cboZaiUriageInyo"
        Me.cboZaiUriageInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboZaiUriageInyo.TabIndex = 3
        Me.cboZaiUriageInyo.TabStop = True
        Me.cboZaiUriageInyo.Text = "引用する"
        '
        'cboZaiUriageNotInyo
        '
        Me.cboZaiUriageNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboZaiUriageNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboZaiUriageNotInyo.Name = "cboZaiUriageNotInyo"
        Me.cboZaiUriageNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboZaiUriageNotInyo.TabIndex = 2
        Me.cboZaiUriageNotInyo.Text = "引用しない"
        '
        'lblKosaihiKanjoKamoku
        '
        Me.lblKosaihiKanjoKamoku.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKosaihiKanjoKamoku.Location = New System.Drawing.Point(48, 1165)
        Me.lblKosaihiKanjoKamoku.Name = "lblKosaihiKanjoKamoku"
        Me.lblKosaihiKanjoKamoku.Size = New System.Drawing.Size(240, 16)
        Me.lblKosaihiKanjoKamoku.TabIndex = 749
        Me.lblKosaihiKanjoKamoku.Text = "<<交際費等勘定科目>> 別表十五"
        '
        'gpbKosaihiKanjoKamoku
        '
        Me.gpbKosaihiKanjoKamoku.Controls.Add(Me.btnClearKosaihiKanjoKamoku)
        Me.gpbKosaihiKanjoKamoku.Controls.Add(Me.dgdKosaihiKanjoKamoku)
        Me.gpbKosaihiKanjoKamoku.Controls.Add(Me.cboKosaihiKanjoKamokuInyo)
        Me.gpbKosaihiKanjoKamoku.Controls.Add(Me.cboKosaihiKanjoKamokuNotInyo)
        Appearance3.ForeColor = System.Drawing.Color.Blue
        Me.gpbKosaihiKanjoKamoku.HeaderAppearance = Appearance3
        Me.gpbKosaihiKanjoKamoku.Location = New System.Drawing.Point(24, 1172)
        Me.gpbKosaihiKanjoKamoku.Name = "gpbKosaihiKanjoKamoku"
        Me.gpbKosaihiKanjoKamoku.Size = New System.Drawing.Size(448, 402)
        Me.gpbKosaihiKanjoKamoku.TabIndex = 22
        '
        'btnClearKosaihiKanjoKamoku
        '
        Me.btnClearKosaihiKanjoKamoku.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClearKosaihiKanjoKamoku.ExecuteEnterClick = False
        Me.btnClearKosaihiKanjoKamoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearKosaihiKanjoKamoku.Location = New System.Drawing.Point(336, 16)
        Me.btnClearKosaihiKanjoKamoku.Name = "btnClearKosaihiKanjoKamoku"
        Me.btnClearKosaihiKanjoKamoku.Size = New System.Drawing.Size(64, 30)
        Me.btnClearKosaihiKanjoKamoku.TabIndex = 24
        Me.btnClearKosaihiKanjoKamoku.Text = "クリア"
        Me.btnClearKosaihiKanjoKamoku.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdKosaihiKanjoKamoku
        '
        Me.dgdKosaihiKanjoKamoku.Controls.Add(Me.shtKosaihiKanjoKamoku)
        Me.dgdKosaihiKanjoKamoku.Location = New System.Drawing.Point(24, 56)
        Me.dgdKosaihiKanjoKamoku.Name = "dgdKosaihiKanjoKamoku"
        Me.dgdKosaihiKanjoKamoku.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKosaihiKanjoKamoku.ShowTabs = False
        Me.dgdKosaihiKanjoKamoku.Size = New System.Drawing.Size(402, 322)
        Me.dgdKosaihiKanjoKamoku.SyncFormula = False
        Me.dgdKosaihiKanjoKamoku.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKosaihiKanjoKamoku.TabIndex = 25
        '
        'shtKosaihiKanjoKamoku
        '
        Me.shtKosaihiKanjoKamoku.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKosaihiKanjoKamoku.CustomToolTipInfo = SheetToolTipDataCollection3
        Me.shtKosaihiKanjoKamoku.Data = CType(resources.GetObject("shtKosaihiKanjoKamoku.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKosaihiKanjoKamoku.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtKosaihiKanjoKamoku.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKosaihiKanjoKamoku.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKosaihiKanjoKamoku.Location = New System.Drawing.Point(2, 2)
        Me.shtKosaihiKanjoKamoku.Name = "shtKosaihiKanjoKamoku"
        Me.shtKosaihiKanjoKamoku.Size = New System.Drawing.Size(398, 318)
        Me.shtKosaihiKanjoKamoku.TabIndex = 25
        Me.shtKosaihiKanjoKamoku.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboKosaihiKanjoKamokuInyo
        '
        Me.cboKosaihiKanjoKamokuInyo.Checked = True
        Me.cboKosaihiKanjoKamokuInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKosaihiKanjoKamokuInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboKosaihiKanjoKamokuInyo.Name = "cboKosaihiKanjoKamokuInyo"
        Me.cboKosaihiKanjoKamokuInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKosaihiKanjoKamokuInyo.TabIndex = 23
        Me.cboKosaihiKanjoKamokuInyo.TabStop = True
        Me.cboKosaihiKanjoKamokuInyo.Text = "引用する"
        '
        'cboKosaihiKanjoKamokuNotInyo
        '
        Me.cboKosaihiKanjoKamokuNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKosaihiKanjoKamokuNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboKosaihiKanjoKamokuNotInyo.Name = "cboKosaihiKanjoKamokuNotInyo"
        Me.cboKosaihiKanjoKamokuNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKosaihiKanjoKamokuNotInyo.TabIndex = 22
        Me.cboKosaihiKanjoKamokuNotInyo.Text = "引用しない"
        '
        'lblKashidaoreKanjo
        '
        Me.lblKashidaoreKanjo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreKanjo.Location = New System.Drawing.Point(40, 732)
        Me.lblKashidaoreKanjo.Name = "lblKashidaoreKanjo"
        Me.lblKashidaoreKanjo.Size = New System.Drawing.Size(224, 16)
        Me.lblKashidaoreKanjo.TabIndex = 747
        Me.lblKashidaoreKanjo.Text = "<<貸倒勘定>> 別表十一(一の二)"
        '
        'gpbKashidaoreKanjo
        '
        Me.gpbKashidaoreKanjo.Controls.Add(Me.btnClearKashidaoreKanjo)
        Me.gpbKashidaoreKanjo.Controls.Add(Me.dgdKashidaoreKanjo)
        Me.gpbKashidaoreKanjo.Controls.Add(Me.cboKashidaoreKanjoInyo)
        Me.gpbKashidaoreKanjo.Controls.Add(Me.cboKashidaoreKanjoNotInyo)
        Appearance4.ForeColor = System.Drawing.Color.Blue
        Me.gpbKashidaoreKanjo.HeaderAppearance = Appearance4
        Me.gpbKashidaoreKanjo.Location = New System.Drawing.Point(24, 740)
        Me.gpbKashidaoreKanjo.Name = "gpbKashidaoreKanjo"
        Me.gpbKashidaoreKanjo.Size = New System.Drawing.Size(448, 401)
        Me.gpbKashidaoreKanjo.TabIndex = 18
        '
        'btnClearKashidaoreKanjo
        '
        Me.btnClearKashidaoreKanjo.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClearKashidaoreKanjo.ExecuteEnterClick = False
        Me.btnClearKashidaoreKanjo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearKashidaoreKanjo.Location = New System.Drawing.Point(336, 16)
        Me.btnClearKashidaoreKanjo.Name = "btnClearKashidaoreKanjo"
        Me.btnClearKashidaoreKanjo.Size = New System.Drawing.Size(64, 30)
        Me.btnClearKashidaoreKanjo.TabIndex = 20
        Me.btnClearKashidaoreKanjo.Text = "クリア"
        Me.btnClearKashidaoreKanjo.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdKashidaoreKanjo
        '
        Me.dgdKashidaoreKanjo.Controls.Add(Me.shtKashidaoreKanjo)
        Me.dgdKashidaoreKanjo.Location = New System.Drawing.Point(24, 56)
        Me.dgdKashidaoreKanjo.Name = "dgdKashidaoreKanjo"
        Me.dgdKashidaoreKanjo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKashidaoreKanjo.ShowTabs = False
        Me.dgdKashidaoreKanjo.Size = New System.Drawing.Size(402, 323)
        Me.dgdKashidaoreKanjo.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKashidaoreKanjo.TabIndex = 21
        '
        'shtKashidaoreKanjo
        '
        Me.shtKashidaoreKanjo.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKashidaoreKanjo.CustomToolTipInfo = SheetToolTipDataCollection4
        Me.shtKashidaoreKanjo.Data = CType(resources.GetObject("shtKashidaoreKanjo.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKashidaoreKanjo.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtKashidaoreKanjo.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKashidaoreKanjo.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKashidaoreKanjo.Location = New System.Drawing.Point(2, 2)
        Me.shtKashidaoreKanjo.Name = "shtKashidaoreKanjo"
        Me.shtKashidaoreKanjo.Size = New System.Drawing.Size(398, 319)
        Me.shtKashidaoreKanjo.TabIndex = 21
        Me.shtKashidaoreKanjo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboKashidaoreKanjoInyo
        '
        Me.cboKashidaoreKanjoInyo.Checked = True
        Me.cboKashidaoreKanjoInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKashidaoreKanjoInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboKashidaoreKanjoInyo.Name = "cboKashidaoreKanjoInyo"
        Me.cboKashidaoreKanjoInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKashidaoreKanjoInyo.TabIndex = 19
        Me.cboKashidaoreKanjoInyo.TabStop = True
        Me.cboKashidaoreKanjoInyo.Text = "引用する"
        '
        'cboKashidaoreKanjoNotInyo
        '
        Me.cboKashidaoreKanjoNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKashidaoreKanjoNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboKashidaoreKanjoNotInyo.Name = "cboKashidaoreKanjoNotInyo"
        Me.cboKashidaoreKanjoNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKashidaoreKanjoNotInyo.TabIndex = 18
        Me.cboKashidaoreKanjoNotInyo.Text = "引用しない"
        '
        'lblHenpinChoseiHikiate
        '
        Me.lblHenpinChoseiHikiate.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHenpinChoseiHikiate.Location = New System.Drawing.Point(40, 572)
        Me.lblHenpinChoseiHikiate.Name = "lblHenpinChoseiHikiate"
        Me.lblHenpinChoseiHikiate.Size = New System.Drawing.Size(288, 16)
        Me.lblHenpinChoseiHikiate.TabIndex = 745
        Me.lblHenpinChoseiHikiate.Text = "<<返品調整引当金繰入額>> 別表十一(二)"
        '
        'lblKashidaoreHikiateSonyu
        '
        Me.lblKashidaoreHikiateSonyu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreHikiateSonyu.Location = New System.Drawing.Point(40, 412)
        Me.lblKashidaoreHikiateSonyu.Name = "lblKashidaoreHikiateSonyu"
        Me.lblKashidaoreHikiateSonyu.Size = New System.Drawing.Size(288, 16)
        Me.lblKashidaoreHikiateSonyu.TabIndex = 744
        Me.lblKashidaoreHikiateSonyu.Text = "<<貸倒引当金繰入額>> 別表十一(一の二)"
        '
        'lblTokiRieki
        '
        Me.lblTokiRieki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRieki.Location = New System.Drawing.Point(35, 104)
        Me.lblTokiRieki.Name = "lblTokiRieki"
        Me.lblTokiRieki.Size = New System.Drawing.Size(152, 16)
        Me.lblTokiRieki.TabIndex = 743
        Me.lblTokiRieki.Text = "<<当期利益>> 別表四"
        '
        'gpbHenpinChoseiHikiate
        '
        Me.gpbHenpinChoseiHikiate.Controls.Add(Me.btnClearHenpinChoseiHikiate)
        Me.gpbHenpinChoseiHikiate.Controls.Add(Me.dgdHenpinChoseiHikiate)
        Me.gpbHenpinChoseiHikiate.Controls.Add(Me.cboHenpinChoseiHikiateInyo)
        Me.gpbHenpinChoseiHikiate.Controls.Add(Me.cboHenpinChoseiHikiateNotInyo)
        Appearance5.ForeColor = System.Drawing.Color.Blue
        Me.gpbHenpinChoseiHikiate.HeaderAppearance = Appearance5
        Me.gpbHenpinChoseiHikiate.Location = New System.Drawing.Point(24, 580)
        Me.gpbHenpinChoseiHikiate.Name = "gpbHenpinChoseiHikiate"
        Me.gpbHenpinChoseiHikiate.Size = New System.Drawing.Size(448, 128)
        Me.gpbHenpinChoseiHikiate.TabIndex = 14
        '
        'btnClearHenpinChoseiHikiate
        '
        Me.btnClearHenpinChoseiHikiate.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClearHenpinChoseiHikiate.ExecuteEnterClick = False
        Me.btnClearHenpinChoseiHikiate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearHenpinChoseiHikiate.Location = New System.Drawing.Point(336, 16)
        Me.btnClearHenpinChoseiHikiate.Name = "btnClearHenpinChoseiHikiate"
        Me.btnClearHenpinChoseiHikiate.Size = New System.Drawing.Size(64, 30)
        Me.btnClearHenpinChoseiHikiate.TabIndex = 16
        Me.btnClearHenpinChoseiHikiate.Text = "クリア"
        Me.btnClearHenpinChoseiHikiate.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdHenpinChoseiHikiate
        '
        Me.dgdHenpinChoseiHikiate.Controls.Add(Me.shtHenpinChoseiHikiate)
        Me.dgdHenpinChoseiHikiate.Location = New System.Drawing.Point(24, 56)
        Me.dgdHenpinChoseiHikiate.Name = "dgdHenpinChoseiHikiate"
        Me.dgdHenpinChoseiHikiate.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdHenpinChoseiHikiate.ShowTabs = False
        Me.dgdHenpinChoseiHikiate.Size = New System.Drawing.Size(402, 47)
        Me.dgdHenpinChoseiHikiate.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdHenpinChoseiHikiate.TabIndex = 17
        '
        'shtHenpinChoseiHikiate
        '
        Me.shtHenpinChoseiHikiate.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtHenpinChoseiHikiate.CustomToolTipInfo = SheetToolTipDataCollection5
        Me.shtHenpinChoseiHikiate.Data = CType(resources.GetObject("shtHenpinChoseiHikiate.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtHenpinChoseiHikiate.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtHenpinChoseiHikiate.HoldBackColor = System.Drawing.Color.Empty
        Me.shtHenpinChoseiHikiate.HoldForeColor = System.Drawing.Color.Empty
        Me.shtHenpinChoseiHikiate.Location = New System.Drawing.Point(2, 2)
        Me.shtHenpinChoseiHikiate.Name = "shtHenpinChoseiHikiate"
        Me.shtHenpinChoseiHikiate.Size = New System.Drawing.Size(398, 43)
        Me.shtHenpinChoseiHikiate.TabIndex = 17
        Me.shtHenpinChoseiHikiate.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboHenpinChoseiHikiateInyo
        '
        Me.cboHenpinChoseiHikiateInyo.Checked = True
        Me.cboHenpinChoseiHikiateInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHenpinChoseiHikiateInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboHenpinChoseiHikiateInyo.Name = "cboHenpinChoseiHikiateInyo"
        Me.cboHenpinChoseiHikiateInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboHenpinChoseiHikiateInyo.TabIndex = 15
        Me.cboHenpinChoseiHikiateInyo.TabStop = True
        Me.cboHenpinChoseiHikiateInyo.Text = "引用する"
        '
        'cboHenpinChoseiHikiateNotInyo
        '
        Me.cboHenpinChoseiHikiateNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHenpinChoseiHikiateNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboHenpinChoseiHikiateNotInyo.Name = "cboHenpinChoseiHikiateNotInyo"
        Me.cboHenpinChoseiHikiateNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboHenpinChoseiHikiateNotInyo.TabIndex = 14
        Me.cboHenpinChoseiHikiateNotInyo.Text = "引用しない"
        '
        'gpbTokiRieki
        '
        Me.gpbTokiRieki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbTokiRieki.Controls.Add(Me.cboTokiRiekiInyo)
        Me.gpbTokiRieki.Controls.Add(Me.cboTokiRiekiNotInyo)
        Appearance6.ForeColor = System.Drawing.Color.Blue
        Me.gpbTokiRieki.HeaderAppearance = Appearance6
        Me.gpbTokiRieki.Location = New System.Drawing.Point(24, 112)
        Me.gpbTokiRieki.Name = "gpbTokiRieki"
        Me.gpbTokiRieki.Size = New System.Drawing.Size(288, 48)
        Me.gpbTokiRieki.TabIndex = 4
        '
        'cboTokiRiekiInyo
        '
        Me.cboTokiRiekiInyo.Checked = True
        Me.cboTokiRiekiInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTokiRiekiInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboTokiRiekiInyo.Name = "cboTokiRiekiInyo"
        Me.cboTokiRiekiInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboTokiRiekiInyo.TabIndex = 5
        Me.cboTokiRiekiInyo.TabStop = True
        Me.cboTokiRiekiInyo.Text = "引用する"
        '
        'cboTokiRiekiNotInyo
        '
        Me.cboTokiRiekiNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTokiRiekiNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboTokiRiekiNotInyo.Name = "cboTokiRiekiNotInyo"
        Me.cboTokiRiekiNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboTokiRiekiNotInyo.TabIndex = 4
        Me.cboTokiRiekiNotInyo.Text = "引用しない"
        '
        'gpbKashidaoreHikiateSonyu
        '
        Me.gpbKashidaoreHikiateSonyu.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.gpbKashidaoreHikiateSonyu.Controls.Add(Me.btnClearKashidaoreHikiateSonyu)
        Me.gpbKashidaoreHikiateSonyu.Controls.Add(Me.dgdKashidaoreHikiateSonyu)
        Me.gpbKashidaoreHikiateSonyu.Controls.Add(Me.cboKashidaoreHikiateSonyuInyo)
        Me.gpbKashidaoreHikiateSonyu.Controls.Add(Me.cboKashidaoreHikiateSonyuNotInyo)
        Appearance7.ForeColor = System.Drawing.Color.Blue
        Me.gpbKashidaoreHikiateSonyu.HeaderAppearance = Appearance7
        Me.gpbKashidaoreHikiateSonyu.Location = New System.Drawing.Point(24, 420)
        Me.gpbKashidaoreHikiateSonyu.Name = "gpbKashidaoreHikiateSonyu"
        Me.gpbKashidaoreHikiateSonyu.Size = New System.Drawing.Size(448, 128)
        Me.gpbKashidaoreHikiateSonyu.TabIndex = 10
        '
        'btnClearKashidaoreHikiateSonyu
        '
        Me.btnClearKashidaoreHikiateSonyu.BackColorInternal = System.Drawing.SystemColors.ControlLight
        Me.btnClearKashidaoreHikiateSonyu.ExecuteEnterClick = False
        Me.btnClearKashidaoreHikiateSonyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClearKashidaoreHikiateSonyu.Location = New System.Drawing.Point(336, 16)
        Me.btnClearKashidaoreHikiateSonyu.Name = "btnClearKashidaoreHikiateSonyu"
        Me.btnClearKashidaoreHikiateSonyu.Size = New System.Drawing.Size(64, 30)
        Me.btnClearKashidaoreHikiateSonyu.TabIndex = 12
        Me.btnClearKashidaoreHikiateSonyu.Text = "クリア"
        Me.btnClearKashidaoreHikiateSonyu.UseHotTracking = Infragistics.Win.DefaultableBoolean.[True]
        '
        'dgdKashidaoreHikiateSonyu
        '
        Me.dgdKashidaoreHikiateSonyu.Controls.Add(Me.shtKashidaoreHikiateSonyu)
        Me.dgdKashidaoreHikiateSonyu.Location = New System.Drawing.Point(24, 56)
        Me.dgdKashidaoreHikiateSonyu.Name = "dgdKashidaoreHikiateSonyu"
        Me.dgdKashidaoreHikiateSonyu.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.dgdKashidaoreHikiateSonyu.ShowTabs = False
        Me.dgdKashidaoreHikiateSonyu.Size = New System.Drawing.Size(402, 47)
        Me.dgdKashidaoreHikiateSonyu.TabFont = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dgdKashidaoreHikiateSonyu.TabIndex = 13
        '
        'shtKashidaoreHikiateSonyu
        '
        Me.shtKashidaoreHikiateSonyu.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.shtKashidaoreHikiateSonyu.CustomToolTipInfo = SheetToolTipDataCollection6
        Me.shtKashidaoreHikiateSonyu.Data = CType(resources.GetObject("shtKashidaoreHikiateSonyu.Data"), GrapeCity.Win.ElTabelle.SheetData)
        Me.shtKashidaoreHikiateSonyu.HelpKind = Framework.Data.FwkConst.SheetHelpKind.SameLineInput
        Me.shtKashidaoreHikiateSonyu.HoldBackColor = System.Drawing.Color.Empty
        Me.shtKashidaoreHikiateSonyu.HoldForeColor = System.Drawing.Color.Empty
        Me.shtKashidaoreHikiateSonyu.Location = New System.Drawing.Point(2, 2)
        Me.shtKashidaoreHikiateSonyu.Name = "shtKashidaoreHikiateSonyu"
        Me.shtKashidaoreHikiateSonyu.Size = New System.Drawing.Size(398, 43)
        Me.shtKashidaoreHikiateSonyu.TabIndex = 13
        Me.shtKashidaoreHikiateSonyu.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'cboKashidaoreHikiateSonyuInyo
        '
        Me.cboKashidaoreHikiateSonyuInyo.Checked = True
        Me.cboKashidaoreHikiateSonyuInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKashidaoreHikiateSonyuInyo.Location = New System.Drawing.Point(144, 16)
        Me.cboKashidaoreHikiateSonyuInyo.Name = "cboKashidaoreHikiateSonyuInyo"
        Me.cboKashidaoreHikiateSonyuInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKashidaoreHikiateSonyuInyo.TabIndex = 11
        Me.cboKashidaoreHikiateSonyuInyo.TabStop = True
        Me.cboKashidaoreHikiateSonyuInyo.Text = "引用する"
        '
        'cboKashidaoreHikiateSonyuNotInyo
        '
        Me.cboKashidaoreHikiateSonyuNotInyo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboKashidaoreHikiateSonyuNotInyo.Location = New System.Drawing.Point(24, 16)
        Me.cboKashidaoreHikiateSonyuNotInyo.Name = "cboKashidaoreHikiateSonyuNotInyo"
        Me.cboKashidaoreHikiateSonyuNotInyo.Size = New System.Drawing.Size(104, 24)
        Me.cboKashidaoreHikiateSonyuNotInyo.TabIndex = 10
        Me.cboKashidaoreHikiateSonyuNotInyo.Text = "引用しない"
        '
        'gpbKoteiGuide
        '
        Me.gpbKoteiGuide.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gpbKoteiGuide.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(217, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(182, Byte), Integer))
        Me.gpbKoteiGuide.Controls.Add(Me.lblKoteiGuide)
        Appearance8.ForeColor = System.Drawing.Color.Blue
        Me.gpbKoteiGuide.HeaderAppearance = Appearance8
        Me.gpbKoteiGuide.Location = New System.Drawing.Point(8, 560)
        Me.gpbKoteiGuide.Name = "gpbKoteiGuide"
        Me.gpbKoteiGuide.Size = New System.Drawing.Size(887, 74)
        Me.gpbKoteiGuide.TabIndex = 1189
        Me.gpbKoteiGuide.UseMnemonic = False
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
        Me.lblKoteiGuide.Size = New System.Drawing.Size(881, 69)
        Me.lblKoteiGuide.TabIndex = 126
        Me.lblKoteiGuide.TabStop = False
        Me.lblKoteiGuide.Text = "財務会計システムから引用する科目を設定する画面です。"
        Me.lblKoteiGuide.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'picKomonsakiKabunushi
        '
        Me.picKomonsakiKabunushi.BorderShadowColor = System.Drawing.Color.Empty
        Me.picKomonsakiKabunushi.Image = resources.GetObject("picKomonsakiKabunushi.Image")
        Me.picKomonsakiKabunushi.Location = New System.Drawing.Point(8, 72)
        Me.picKomonsakiKabunushi.Name = "picKomonsakiKabunushi"
        Me.picKomonsakiKabunushi.Size = New System.Drawing.Size(416, 472)
        Me.picKomonsakiKabunushi.TabIndex = 1197
        '
        'lblKomonsaki
        '
        Appearance9.TextHAlignAsString = "Left"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKomonsaki.Appearance = Appearance9
        Me.lblKomonsaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsaki.JustifyPaddingRight = 5
        Me.lblKomonsaki.Location = New System.Drawing.Point(464, 48)
        Me.lblKomonsaki.Name = "lblKomonsaki"
        Me.lblKomonsaki.Size = New System.Drawing.Size(114, 20)
        Me.lblKomonsaki.TabIndex = 2226
        Me.lblKomonsaki.Text = "引用元顧問先："
        '
        'lblKomonsakiName
        '
        Appearance10.TextHAlignAsString = "Left"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblKomonsakiName.Appearance = Appearance10
        Me.lblKomonsakiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKomonsakiName.JustifyPaddingRight = 5
        Me.lblKomonsakiName.Location = New System.Drawing.Point(576, 48)
        Me.lblKomonsakiName.Name = "lblKomonsakiName"
        Me.lblKomonsakiName.Size = New System.Drawing.Size(368, 20)
        Me.lblKomonsakiName.TabIndex = 2227
        '
        'frmHtsZaiInyo
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = False
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblKomonsakiName)
        Me.Controls.Add(Me.lblKomonsaki)
        Me.Controls.Add(Me.gpbKoteiGuide)
        Me.Controls.Add(Me.lblKamoku)
        Me.Controls.Add(Me.pnlScroll)
        Me.Controls.Add(Me.btnTsuika)
        Me.Controls.Add(Me.dgdKamoku)
        Me.Controls.Add(Me.JalnorexHeaderControl1)
        Me.Controls.Add(Me.JalnorexFunctionControl1)
        Me.Controls.Add(Me.JalnorexStatusBar1)
        Me.Controls.Add(Me.picKomonsakiKabunushi)
        Me.Name = "frmHtsZaiInyo"
        Me.Text = "財務会計システムデータ引用科目設定"
        Me.dgdKamoku.ResumeLayout(False)
        CType(Me.shtKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlScroll.ResumeLayout(False)
        CType(Me.gpbZaiNozeiJutoKin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZaiNozeiJutoKin.ResumeLayout(False)
        Me.dgdZaiNozeiJutoKin.ResumeLayout(False)
        CType(Me.shtZaiNozeiJutoKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbZaiUriage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbZaiUriage.ResumeLayout(False)
        CType(Me.gpbKosaihiKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKosaihiKanjoKamoku.ResumeLayout(False)
        Me.dgdKosaihiKanjoKamoku.ResumeLayout(False)
        CType(Me.shtKosaihiKanjoKamoku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKashidaoreKanjo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKashidaoreKanjo.ResumeLayout(False)
        Me.dgdKashidaoreKanjo.ResumeLayout(False)
        CType(Me.shtKashidaoreKanjo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbHenpinChoseiHikiate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbHenpinChoseiHikiate.ResumeLayout(False)
        Me.dgdHenpinChoseiHikiate.ResumeLayout(False)
        CType(Me.shtHenpinChoseiHikiate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbTokiRieki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbTokiRieki.ResumeLayout(False)
        CType(Me.gpbKashidaoreHikiateSonyu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKashidaoreHikiateSonyu.ResumeLayout(False)
        Me.dgdKashidaoreHikiateSonyu.ResumeLayout(False)
        CType(Me.shtKashidaoreHikiateSonyu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gpbKoteiGuide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gpbKoteiGuide.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
