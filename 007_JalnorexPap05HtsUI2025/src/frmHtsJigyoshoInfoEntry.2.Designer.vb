Partial Public Class frmHtsJigyoshoInfoEntry
    Inherits HtsBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance19 As Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance
        Dim Appearance21 As Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance
        Dim SheetToolTipDataCollection1 As Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection = New Jalnorex.Pap05.Framework.Data.SheetToolTipDataCollection()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsJigyoshoInfoEntry))
        Appearance8 = New Infragistics.Win.Appearance
        Appearance9 = New Infragistics.Win.Appearance
        Appearance10 = New Infragistics.Win.Appearance
        Appearance11 = New Infragistics.Win.Appearance
        Appearance12 = New Infragistics.Win.Appearance
        Appearance13 = New Infragistics.Win.Appearance
        Appearance19 = New Infragistics.Win.Appearance
        Appearance14 = New Infragistics.Win.Appearance
        Appearance15 = New Infragistics.Win.Appearance
        Appearance16 = New Infragistics.Win.Appearance
        Appearance17 = New Infragistics.Win.Appearance
        Appearance20 = New Infragistics.Win.Appearance
        Appearance21 = New Infragistics.Win.Appearance
        Appearance18 = New Infragistics.Win.Appearance
        Me.lblGyoshuKbnTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShihonkinTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiBunkatsuKijunTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTaniTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtGyoshuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtBunkatsuKijun = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblComma = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblYen = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtShihonkin = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtBunkatsuKijunTani1 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtBunkatsuKijunTani2 = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.shtJigyoshoInfo = New Jalnorex.Pap05.Framework.UI.JalnorexMultiRowSheetEx
        Me.pnlJigyoshoDetailInfo = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.JalnorexLine1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtTel = New Jalnorex.Pap05.Framework.UI.JalnorexTelEditor
        Me.linJigyoshoDetailLeftLower = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailRow1 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.txtNumber = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.txtJigyoshoName = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblNumberTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTodoufukenTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShichosonTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblAddressTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboTodoufuken = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.cboShichoson = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.lblJigyoshoNameTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.txtAddress = New Jalnorex.Pap05.Framework.UI.JalnorexTextEditor
        Me.lblTelTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblShuruiTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblTsukisuTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblMatsujitsuKbnTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJugyoshasuTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJuminzeiTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.cboShurui = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.txtTsukisu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.cboMatsujitsuKbn = New Jalnorex.Pap05.Framework.UI.JalnorexComboEditor
        Me.txtJugyoshasu = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor
        Me.txtJuminzei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyozei = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.txtJigyoshosu = New Jalnorex.Pap05.Framework.UI.JalnorexResultNumericEditor
        Me.linJigyoshoDetailColumn2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn3 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn4 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn8 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn10 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn9 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailRow2 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn5 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn6 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.linJigyoshoDetailColumn7 = New Jalnorex.Pap05.Framework.UI.JalnorexLine
        Me.pnlJigyozei = New Jalnorex.Pap05.Framework.UI.JalnorexPanel
        Me.lblJigyoshosuTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiJugyoshasuTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyozeiTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        Me.lblJigyoshoInfoTitle = New Jalnorex.Pap05.Framework.UI.JalnorexLabel
        CType(Me.txtGyoshuKbn,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtBunkatsuKijun,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtShihonkin,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtBunkatsuKijunTani1,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtBunkatsuKijunTani2,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.shtJigyoshoInfo,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlJigyoshoDetailInfo.SuspendLayout
        CType(Me.txtNumber,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtJigyoshoName,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cboTodoufuken,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cboShichoson,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtAddress,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cboShurui,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtTsukisu,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.cboMatsujitsuKbn,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtJugyoshasu,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtJuminzei,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtJigyozei,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.txtJigyoshosu,System.ComponentModel.ISupportInitialize).BeginInit
        Me.pnlJigyozei.SuspendLayout
        Me.SuspendLayout
        '
        'lblGyoshuKbnTitle
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblGyoshuKbnTitle.Appearance = Appearance2
        Me.lblGyoshuKbnTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblGyoshuKbnTitle.Location = New System.Drawing.Point(42, 84)
        Me.lblGyoshuKbnTitle.Name = "lblGyoshuKbnTitle"
        Me.lblGyoshuKbnTitle.Size = New System.Drawing.Size(100, 23)
        Me.lblGyoshuKbnTitle.TabIndex = 72
        Me.lblGyoshuKbnTitle.Text = "業種区分："
        '
        'lblShihonkinTitle
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShihonkinTitle.Appearance = Appearance1
        Me.lblShihonkinTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.lblShihonkinTitle.Location = New System.Drawing.Point(41, 121)
        Me.lblShihonkinTitle.Name = "lblShihonkinTitle"
        Me.lblShihonkinTitle.Size = New System.Drawing.Size(82, 23)
        Me.lblShihonkinTitle.TabIndex = 73
        Me.lblShihonkinTitle.Text = "資本金："
        '
        'lblJigyozeiBunkatsuKijunTitle
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblJigyozeiBunkatsuKijunTitle.Appearance = Appearance3
        Me.lblJigyozeiBunkatsuKijunTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiBunkatsuKijunTitle.Location = New System.Drawing.Point(429, 84)
        Me.lblJigyozeiBunkatsuKijunTitle.Name = "lblJigyozeiBunkatsuKijunTitle"
        Me.lblJigyozeiBunkatsuKijunTitle.Size = New System.Drawing.Size(150, 23)
        Me.lblJigyozeiBunkatsuKijunTitle.TabIndex = 5
        Me.lblJigyozeiBunkatsuKijunTitle.Text = "事業税の分割基準："
        '
        'lblTaniTitle
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblTaniTitle.Appearance = Appearance4
        Me.lblTaniTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaniTitle.Location = New System.Drawing.Point(360, 120)
        Me.lblTaniTitle.Name = "lblTaniTitle"
        Me.lblTaniTitle.Size = New System.Drawing.Size(150, 23)
        Me.lblTaniTitle.TabIndex = 10
        Me.lblTaniTitle.Text = "単位："
        '
        'txtGyoshuKbn
        '
        Me.txtGyoshuKbn.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtGyoshuKbn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGyoshuKbn.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtGyoshuKbn.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtGyoshuKbn.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGyoshuKbn.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGyoshuKbn.Enabled = false
        Me.txtGyoshuKbn.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtGyoshuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoshuKbn.Location = New System.Drawing.Point(135, 84)
        Me.txtGyoshuKbn.MaxLength = 34
        Me.txtGyoshuKbn.Name = "txtGyoshuKbn"
        Me.txtGyoshuKbn.ReadOnly = true
        Me.txtGyoshuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtGyoshuKbn.Size = New System.Drawing.Size(287, 24)
        Me.txtGyoshuKbn.TabIndex = 4
        Me.txtGyoshuKbn.TabStop = false
        Me.txtGyoshuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtBunkatsuKijun
        '
        Me.txtBunkatsuKijun.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijun.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBunkatsuKijun.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijun.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBunkatsuKijun.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKijun.Enabled = false
        Me.txtBunkatsuKijun.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijun.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKijun.Location = New System.Drawing.Point(577, 83)
        Me.txtBunkatsuKijun.Name = "txtBunkatsuKijun"
        Me.txtBunkatsuKijun.ReadOnly = true
        Me.txtBunkatsuKijun.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtBunkatsuKijun.Size = New System.Drawing.Size(270, 24)
        Me.txtBunkatsuKijun.TabIndex = 6
        Me.txtBunkatsuKijun.TabStop = false
        Me.txtBunkatsuKijun.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblComma
        '
        Me.lblComma.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComma.Location = New System.Drawing.Point(555, 120)
        Me.lblComma.Name = "lblComma"
        Me.lblComma.Size = New System.Drawing.Size(20, 23)
        Me.lblComma.TabIndex = 13
        Me.lblComma.Text = ","
        '
        'lblYen
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblYen.Appearance = Appearance5
        Me.lblYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen.Location = New System.Drawing.Point(300, 120)
        Me.lblYen.Name = "lblYen"
        Me.lblYen.Size = New System.Drawing.Size(24, 23)
        Me.lblYen.TabIndex = 9
        Me.lblYen.Text = "円"
        '
        'txtShihonkin
        '
        Me.txtShihonkin.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtShihonkin.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtShihonkin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihonkin.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtShihonkin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtShihonkin.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShihonkin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShihonkin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.Enabled = false
        Me.txtShihonkin.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtShihonkin.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihonkin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShihonkin.Location = New System.Drawing.Point(135, 120)
        Me.txtShihonkin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihonkin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihonkin.Name = "txtShihonkin"
        Me.txtShihonkin.ReadOnly = true
        Me.txtShihonkin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtShihonkin.Size = New System.Drawing.Size(156, 23)
        Me.txtShihonkin.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihonkin.TabIndex = 8
        Me.txtShihonkin.TabStop = false
        Me.txtShihonkin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShihonkin.Value = Nothing
        '
        'txtBunkatsuKijunTani1
        '
        Me.txtBunkatsuKijunTani1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBunkatsuKijunTani1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani1.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBunkatsuKijunTani1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKijunTani1.Enabled = false
        Me.txtBunkatsuKijunTani1.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKijunTani1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBunkatsuKijunTani1.Location = New System.Drawing.Point(515, 120)
        Me.txtBunkatsuKijunTani1.Name = "txtBunkatsuKijunTani1"
        Me.txtBunkatsuKijunTani1.ReadOnly = true
        Me.txtBunkatsuKijunTani1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtBunkatsuKijunTani1.Size = New System.Drawing.Size(36, 23)
        Me.txtBunkatsuKijunTani1.TabIndex = 11
        Me.txtBunkatsuKijunTani1.TabStop = false
        Me.txtBunkatsuKijunTani1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtBunkatsuKijunTani2
        '
        Me.txtBunkatsuKijunTani2.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtBunkatsuKijunTani2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani2.DisabledForeColor = System.Drawing.SystemColors.WindowText
        Me.txtBunkatsuKijunTani2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtBunkatsuKijunTani2.Enabled = false
        Me.txtBunkatsuKijunTani2.FocusBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.txtBunkatsuKijunTani2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBunkatsuKijunTani2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBunkatsuKijunTani2.Location = New System.Drawing.Point(580, 120)
        Me.txtBunkatsuKijunTani2.Name = "txtBunkatsuKijunTani2"
        Me.txtBunkatsuKijunTani2.ReadOnly = true
        Me.txtBunkatsuKijunTani2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtBunkatsuKijunTani2.Size = New System.Drawing.Size(40, 23)
        Me.txtBunkatsuKijunTani2.TabIndex = 12
        Me.txtBunkatsuKijunTani2.TabStop = false
        Me.txtBunkatsuKijunTani2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'shtJigyoshoInfo
        '
        Me.shtJigyoshoInfo.CustomToolTipInfo = SheetToolTipDataCollection1
        Me.shtJigyoshoInfo.Data = CType(resources.GetObject("shtJigyoshoInfo.Data"),GrapeCity.Win.ElTabelle.TemplateData)
        Me.shtJigyoshoInfo.EditType = GrapeCity.Win.ElTabelle.EditType.KeyAndMouse
        Me.shtJigyoshoInfo.ExitOnArrows = true
        Me.shtJigyoshoInfo.FocusBackColor = System.Drawing.Color.White
        Me.shtJigyoshoInfo.HelpKind = Jalnorex.Pap05.Framework.Data.FwkConst.MultiRowSheetHelpKind.Name
        Me.shtJigyoshoInfo.HighlightColor = System.Drawing.SystemColors.Control
        Me.shtJigyoshoInfo.Location = New System.Drawing.Point(48, 164)
        Me.shtJigyoshoInfo.MaxMRows = 10
        Me.shtJigyoshoInfo.Name = "shtJigyoshoInfo"
        Me.shtJigyoshoInfo.RowFooters.MaxMFooters = 10
        Me.shtJigyoshoInfo.RowHeaders.AllowResize = GrapeCity.Win.ElTabelle.DirectionMode.NoneDirection
        Me.shtJigyoshoInfo.RowHeaders.MaxMHeaders = 10
        Me.shtJigyoshoInfo.SelectionType = GrapeCity.Win.ElTabelle.SelectionType.Cell
        Me.shtJigyoshoInfo.Size = New System.Drawing.Size(920, 220)
        Me.shtJigyoshoInfo.TabIndex = 0
        Me.shtJigyoshoInfo.TabStop = false
        Me.shtJigyoshoInfo.ToolTipDisplayPositionLowerRate = New Decimal(New Integer() {0, 0, 0, 0})
        Me.shtJigyoshoInfo.ViewMode = GrapeCity.Win.ElTabelle.MViewMode.Page
        '
        'pnlJigyoshoDetailInfo
        '
        Me.pnlJigyoshoDetailInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.JalnorexLine1)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtTel)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailLeftLower)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn1)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailRow1)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtNumber)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtJigyoshoName)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblNumberTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblTodoufukenTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblShichosonTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblAddressTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.cboTodoufuken)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.cboShichoson)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblJigyoshoNameTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtAddress)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblTelTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblShuruiTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblTsukisuTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblMatsujitsuKbnTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblJugyoshasuTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.lblJuminzeiTitle)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.cboShurui)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtTsukisu)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.cboMatsujitsuKbn)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtJugyoshasu)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtJuminzei)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtJigyozei)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.txtJigyoshosu)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn2)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn3)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn4)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn8)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn10)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn9)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailRow2)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn5)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn6)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.linJigyoshoDetailColumn7)
        Me.pnlJigyoshoDetailInfo.Controls.Add(Me.pnlJigyozei)
        Me.pnlJigyoshoDetailInfo.Location = New System.Drawing.Point(48, 408)
        Me.pnlJigyoshoDetailInfo.Name = "pnlJigyoshoDetailInfo"
        Me.pnlJigyoshoDetailInfo.Size = New System.Drawing.Size(900, 128)
        Me.pnlJigyoshoDetailInfo.TabIndex = 1
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine1.Location = New System.Drawing.Point(261, 50)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(1, 77)
        Me.JalnorexLine1.TabIndex = 34
        Me.JalnorexLine1.TabStop = false
        '
        'txtTel
        '
        Me.txtTel.Font = New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.IsOverWrite = false
        Me.txtTel.Location = New System.Drawing.Point(263, 101)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(159, 24)
        Me.txtTel.TabIndex = 5
        Me.txtTel.Tel = ""
        Me.txtTel.Tel1 = ""
        Me.txtTel.Tel2 = ""
        Me.txtTel.Tel3 = ""
        Me.txtTel.TelFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.UseOverWrite = false
        Me.txtTel.Value = ""
        '
        'linJigyoshoDetailLeftLower
        '
        Me.linJigyoshoDetailLeftLower.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.TopLeftOuter
        Me.linJigyoshoDetailLeftLower.Location = New System.Drawing.Point(-1, 50)
        Me.linJigyoshoDetailLeftLower.Name = "linJigyoshoDetailLeftLower"
        Me.linJigyoshoDetailLeftLower.Size = New System.Drawing.Size(262, 76)
        Me.linJigyoshoDetailLeftLower.TabIndex = 25
        Me.linJigyoshoDetailLeftLower.TabStop = false
        '
        'linJigyoshoDetailColumn1
        '
        Me.linJigyoshoDetailColumn1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn1.Location = New System.Drawing.Point(331, 22)
        Me.linJigyoshoDetailColumn1.Name = "linJigyoshoDetailColumn1"
        Me.linJigyoshoDetailColumn1.Size = New System.Drawing.Size(1, 28)
        Me.linJigyoshoDetailColumn1.TabIndex = 26
        Me.linJigyoshoDetailColumn1.TabStop = false
        '
        'linJigyoshoDetailRow1
        '
        Me.linJigyoshoDetailRow1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Column
        Me.linJigyoshoDetailRow1.Location = New System.Drawing.Point(0, 49)
        Me.linJigyoshoDetailRow1.Name = "linJigyoshoDetailRow1"
        Me.linJigyoshoDetailRow1.Size = New System.Drawing.Size(898, 1)
        Me.linJigyoshoDetailRow1.TabIndex = 4
        Me.linJigyoshoDetailRow1.TabStop = false
        '
        'txtNumber
        '
        Me.txtNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNumber.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220,Byte),Integer), CType(CType(210,Byte),Integer), CType(CType(255,Byte),Integer))
        Me.txtNumber.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNumber.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNumber.Location = New System.Drawing.Point(-1, 22)
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtNumber.Size = New System.Drawing.Size(34, 28)
        Me.txtNumber.TabIndex = 0
        Me.txtNumber.TabStop = false
        Me.txtNumber.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtNumber.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'txtJigyoshoName
        '
        Me.txtJigyoshoName.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtJigyoshoName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoshoName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoshoName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJigyoshoName.Location = New System.Drawing.Point(34, 24)
        Me.txtJigyoshoName.MaxLength = 80
        Me.txtJigyoshoName.Name = "txtJigyoshoName"
        Me.txtJigyoshoName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtJigyoshoName.Size = New System.Drawing.Size(296, 24)
        Me.txtJigyoshoName.TabIndex = 1
        Me.txtJigyoshoName.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtJigyoshoName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblNumberTitle
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblNumberTitle.Appearance = Appearance8
        Me.lblNumberTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblNumberTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblNumberTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNumberTitle.Location = New System.Drawing.Point(-1, -1)
        Me.lblNumberTitle.Name = "lblNumberTitle"
        Me.lblNumberTitle.Size = New System.Drawing.Size(34, 24)
        Me.lblNumberTitle.TabIndex = 13
        Me.lblNumberTitle.Text = "№"
        '
        'lblTodoufukenTitle
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTodoufukenTitle.Appearance = Appearance9
        Me.lblTodoufukenTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblTodoufukenTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTodoufukenTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodoufukenTitle.Location = New System.Drawing.Point(331, -1)
        Me.lblTodoufukenTitle.Name = "lblTodoufukenTitle"
        Me.lblTodoufukenTitle.Size = New System.Drawing.Size(93, 24)
        Me.lblTodoufukenTitle.TabIndex = 15
        Me.lblTodoufukenTitle.Text = "都道府県"
        '
        'lblShichosonTitle
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblShichosonTitle.Appearance = Appearance10
        Me.lblShichosonTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblShichosonTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShichosonTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShichosonTitle.Location = New System.Drawing.Point(423, -1)
        Me.lblShichosonTitle.Name = "lblShichosonTitle"
        Me.lblShichosonTitle.Size = New System.Drawing.Size(93, 24)
        Me.lblShichosonTitle.TabIndex = 16
        Me.lblShichosonTitle.Text = "市町村"
        '
        'lblAddressTitle
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblAddressTitle.Appearance = Appearance11
        Me.lblAddressTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblAddressTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblAddressTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddressTitle.Location = New System.Drawing.Point(515, -1)
        Me.lblAddressTitle.Name = "lblAddressTitle"
        Me.lblAddressTitle.Size = New System.Drawing.Size(384, 24)
        Me.lblAddressTitle.TabIndex = 17
        Me.lblAddressTitle.Text = "所在地"
        '
        'cboTodoufuken
        '
        Me.cboTodoufuken.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTodoufuken.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTodoufuken.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboTodoufuken.Location = New System.Drawing.Point(333, 24)
        Me.cboTodoufuken.MaxDropDownItems = 15
        Me.cboTodoufuken.Name = "cboTodoufuken"
        Me.cboTodoufuken.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.cboTodoufuken.Size = New System.Drawing.Size(89, 24)
        Me.cboTodoufuken.TabIndex = 2
        Me.cboTodoufuken.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboTodoufuken.Value = ""
        '
        'cboShichoson
        '
        Me.cboShichoson.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShichoson.DropDownWidth = 250
        Me.cboShichoson.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShichoson.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShichoson.Location = New System.Drawing.Point(425, 24)
        Me.cboShichoson.MaxDropDownItems = 15
        Me.cboShichoson.Name = "cboShichoson"
        Me.cboShichoson.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.cboShichoson.Size = New System.Drawing.Size(89, 24)
        Me.cboShichoson.TabIndex = 3
        Me.cboShichoson.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShichoson.Value = ""
        '
        'lblJigyoshoNameTitle
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblJigyoshoNameTitle.Appearance = Appearance12
        Me.lblJigyoshoNameTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblJigyoshoNameTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJigyoshoNameTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshoNameTitle.Location = New System.Drawing.Point(32, -1)
        Me.lblJigyoshoNameTitle.Name = "lblJigyoshoNameTitle"
        Me.lblJigyoshoNameTitle.Size = New System.Drawing.Size(300, 24)
        Me.lblJigyoshoNameTitle.TabIndex = 14
        Me.lblJigyoshoNameTitle.Text = "事業所名"
        '
        'txtAddress
        '
        Me.txtAddress.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.Location = New System.Drawing.Point(517, 24)
        Me.txtAddress.MaxLength = 80
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtAddress.Size = New System.Drawing.Size(380, 24)
        Me.txtAddress.TabIndex = 4
        Me.txtAddress.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Left
        Me.txtAddress.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblTelTitle
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTelTitle.Appearance = Appearance13
        Me.lblTelTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblTelTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTelTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTelTitle.Location = New System.Drawing.Point(261, 49)
        Me.lblTelTitle.Name = "lblTelTitle"
        Me.lblTelTitle.Size = New System.Drawing.Size(163, 51)
        Me.lblTelTitle.TabIndex = 18
        Me.lblTelTitle.Text = "電話番号"
        '
        'lblShuruiTitle
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblShuruiTitle.Appearance = Appearance19
        Me.lblShuruiTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblShuruiTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblShuruiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShuruiTitle.Location = New System.Drawing.Point(423, 49)
        Me.lblShuruiTitle.Name = "lblShuruiTitle"
        Me.lblShuruiTitle.Size = New System.Drawing.Size(58, 51)
        Me.lblShuruiTitle.TabIndex = 19
        Me.lblShuruiTitle.Text = "種類"
        '
        'lblTsukisuTitle
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTsukisuTitle.Appearance = Appearance14
        Me.lblTsukisuTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblTsukisuTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTsukisuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsukisuTitle.Location = New System.Drawing.Point(480, 49)
        Me.lblTsukisuTitle.Name = "lblTsukisuTitle"
        Me.lblTsukisuTitle.Size = New System.Drawing.Size(50, 51)
        Me.lblTsukisuTitle.TabIndex = 20
        Me.lblTsukisuTitle.Text = "月数"
        '
        'lblMatsujitsuKbnTitle
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblMatsujitsuKbnTitle.Appearance = Appearance15
        Me.lblMatsujitsuKbnTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblMatsujitsuKbnTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblMatsujitsuKbnTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMatsujitsuKbnTitle.Location = New System.Drawing.Point(528, 49)
        Me.lblMatsujitsuKbnTitle.Name = "lblMatsujitsuKbnTitle"
        Me.lblMatsujitsuKbnTitle.Size = New System.Drawing.Size(50, 51)
        Me.lblMatsujitsuKbnTitle.TabIndex = 21
        Me.lblMatsujitsuKbnTitle.Text = "末日"
        '
        'lblJugyoshasuTitle
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblJugyoshasuTitle.Appearance = Appearance16
        Me.lblJugyoshasuTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblJugyoshasuTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJugyoshasuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJugyoshasuTitle.Location = New System.Drawing.Point(577, 49)
        Me.lblJugyoshasuTitle.Name = "lblJugyoshasuTitle"
        Me.lblJugyoshasuTitle.Size = New System.Drawing.Size(78, 51)
        Me.lblJugyoshasuTitle.TabIndex = 22
        Me.lblJugyoshasuTitle.Text = "従業者"
        '
        'lblJuminzeiTitle
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblJuminzeiTitle.Appearance = Appearance17
        Me.lblJuminzeiTitle.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.lblJuminzeiTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblJuminzeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJuminzeiTitle.Location = New System.Drawing.Point(827, 49)
        Me.lblJuminzeiTitle.Name = "lblJuminzeiTitle"
        Me.lblJuminzeiTitle.Size = New System.Drawing.Size(72, 51)
        Me.lblJuminzeiTitle.TabIndex = 24
        Me.lblJuminzeiTitle.Text = "住 民 税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "従業者数"
        '
        'cboShurui
        '
        Me.cboShurui.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboShurui.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboShurui.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0,Nothing,"本社",Nothing,"0",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true), New GrapeCity.Win.Input.ComboItem(0,Nothing,"支社",Nothing,"1",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true), New GrapeCity.Win.Input.ComboItem(0,Nothing,"工場",Nothing,"2",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true), New GrapeCity.Win.Input.ComboItem(0,Nothing,"寮等",Nothing,"3",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true)})
        Me.cboShurui.Location = New System.Drawing.Point(425, 101)
        Me.cboShurui.Name = "cboShurui"
        Me.cboShurui.SelectedItem = New GrapeCity.Win.Input.ComboItem(0,Nothing,"本社",Nothing,"0",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true)
        Me.cboShurui.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.cboShurui.Size = New System.Drawing.Size(54, 24)
        Me.cboShurui.TabIndex = 6
        Me.cboShurui.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboShurui.Value = "本社"
        '
        'txtTsukisu
        '
        Me.txtTsukisu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsukisu.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtTsukisu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtTsukisu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsukisu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "", "", "", "")
        Me.txtTsukisu.Location = New System.Drawing.Point(482, 101)
        Me.txtTsukisu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtTsukisu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTsukisu.Name = "txtTsukisu"
        Me.txtTsukisu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtTsukisu.Size = New System.Drawing.Size(46, 24)
        Me.txtTsukisu.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTsukisu.TabIndex = 7
        Me.txtTsukisu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTsukisu.Value = Nothing
        '
        'cboMatsujitsuKbn
        '
        Me.cboMatsujitsuKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMatsujitsuKbn.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboMatsujitsuKbn.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboMatsujitsuKbn.Items.AddRange(New GrapeCity.Win.Input.ComboItem() {New GrapeCity.Win.Input.ComboItem(0,Nothing,"有",Nothing,"1",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true), New GrapeCity.Win.Input.ComboItem(0,Nothing,"無",Nothing,"0",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true)})
        Me.cboMatsujitsuKbn.Location = New System.Drawing.Point(531, 101)
        Me.cboMatsujitsuKbn.Name = "cboMatsujitsuKbn"
        Me.cboMatsujitsuKbn.SelectedItem = New GrapeCity.Win.Input.ComboItem(0,Nothing,"有",Nothing,"1",System.Drawing.Color.Transparent,true,System.Drawing.Color.Empty,Nothing,true)
        Me.cboMatsujitsuKbn.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.cboMatsujitsuKbn.Size = New System.Drawing.Size(45, 24)
        Me.cboMatsujitsuKbn.TabIndex = 8
        Me.cboMatsujitsuKbn.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.cboMatsujitsuKbn.Value = "有"
        '
        'txtJugyoshasu
        '
        Me.txtJugyoshasu.BackColor = System.Drawing.Color.White
        Me.txtJugyoshasu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshasu.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtJugyoshasu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJugyoshasu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshasu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJugyoshasu.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtJugyoshasu.Location = New System.Drawing.Point(579, 101)
        Me.txtJugyoshasu.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJugyoshasu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJugyoshasu.Name = "txtJugyoshasu"
        Me.txtJugyoshasu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtJugyoshasu.Size = New System.Drawing.Size(74, 24)
        Me.txtJugyoshasu.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJugyoshasu.TabIndex = 9
        Me.txtJugyoshasu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJugyoshasu.Value = Nothing
        '
        'txtJuminzei
        '
        Me.txtJuminzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtJuminzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJuminzei.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtJuminzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###", "", "", "-", "", "", "")
        Me.txtJuminzei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJuminzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJuminzei.Format = New GrapeCity.Win.Input.NumberFormat("###,###", "", "", "", "", "", "")
        Me.txtJuminzei.Location = New System.Drawing.Point(829, 101)
        Me.txtJuminzei.MaxValue = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.txtJuminzei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJuminzei.Name = "txtJuminzei"
        Me.txtJuminzei.ReadOnly = true
        Me.txtJuminzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtJuminzei.Size = New System.Drawing.Size(68, 24)
        Me.txtJuminzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJuminzei.TabIndex = 12
        Me.txtJuminzei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJuminzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJuminzei.Value = Nothing
        '
        'txtJigyozei
        '
        Me.txtJigyozei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtJigyozei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtJigyozei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtJigyozei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "", "", "", "")
        Me.txtJigyozei.Location = New System.Drawing.Point(656, 101)
        Me.txtJigyozei.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtJigyozei.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei.Name = "txtJigyozei"
        Me.txtJigyozei.ReadOnly = true
        Me.txtJigyozei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtJigyozei.Size = New System.Drawing.Size(98, 24)
        Me.txtJigyozei.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei.TabIndex = 10
        Me.txtJigyozei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyozei.Value = Nothing
        '
        'txtJigyoshosu
        '
        Me.txtJigyoshosu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216,Byte),Integer), CType(CType(228,Byte),Integer), CType(CType(248,Byte),Integer))
        Me.txtJigyoshosu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoshosu.ClearAction = GrapeCity.Win.Input.ClearAction.AllText
        Me.txtJigyoshosu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###", "", "", "-", "", "", "")
        Me.txtJigyoshosu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoshosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoshosu.Format = New GrapeCity.Win.Input.NumberFormat("##,###", "", "", "", "", "", "")
        Me.txtJigyoshosu.Location = New System.Drawing.Point(757, 101)
        Me.txtJigyoshosu.MaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtJigyoshosu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoshosu.Name = "txtJigyoshosu"
        Me.txtJigyoshosu.ReadOnly = true
        Me.txtJigyoshosu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.PutFocusNext, GrapeCity.Win.Input.KeyActions.PutFocusPrevious})
        Me.txtJigyoshosu.Size = New System.Drawing.Size(69, 24)
        Me.txtJigyoshosu.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, true, GrapeCity.Win.Input.ButtonPosition.Right, false, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoshosu.TabIndex = 11
        Me.txtJigyoshosu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtJigyoshosu.Value = Nothing
        '
        'linJigyoshoDetailColumn2
        '
        Me.linJigyoshoDetailColumn2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn2.Location = New System.Drawing.Point(423, 23)
        Me.linJigyoshoDetailColumn2.Name = "linJigyoshoDetailColumn2"
        Me.linJigyoshoDetailColumn2.Size = New System.Drawing.Size(1, 33)
        Me.linJigyoshoDetailColumn2.TabIndex = 5
        Me.linJigyoshoDetailColumn2.TabStop = false
        '
        'linJigyoshoDetailColumn3
        '
        Me.linJigyoshoDetailColumn3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn3.Location = New System.Drawing.Point(515, 23)
        Me.linJigyoshoDetailColumn3.Name = "linJigyoshoDetailColumn3"
        Me.linJigyoshoDetailColumn3.Size = New System.Drawing.Size(1, 33)
        Me.linJigyoshoDetailColumn3.TabIndex = 5
        Me.linJigyoshoDetailColumn3.TabStop = false
        '
        'linJigyoshoDetailColumn4
        '
        Me.linJigyoshoDetailColumn4.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn4.Location = New System.Drawing.Point(423, 99)
        Me.linJigyoshoDetailColumn4.Name = "linJigyoshoDetailColumn4"
        Me.linJigyoshoDetailColumn4.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn4.TabIndex = 27
        Me.linJigyoshoDetailColumn4.TabStop = false
        '
        'linJigyoshoDetailColumn8
        '
        Me.linJigyoshoDetailColumn8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn8.Location = New System.Drawing.Point(654, 99)
        Me.linJigyoshoDetailColumn8.Name = "linJigyoshoDetailColumn8"
        Me.linJigyoshoDetailColumn8.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn8.TabIndex = 31
        Me.linJigyoshoDetailColumn8.TabStop = false
        '
        'linJigyoshoDetailColumn10
        '
        Me.linJigyoshoDetailColumn10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn10.Location = New System.Drawing.Point(827, 99)
        Me.linJigyoshoDetailColumn10.Name = "linJigyoshoDetailColumn10"
        Me.linJigyoshoDetailColumn10.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn10.TabIndex = 33
        Me.linJigyoshoDetailColumn10.TabStop = false
        '
        'linJigyoshoDetailColumn9
        '
        Me.linJigyoshoDetailColumn9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn9.Location = New System.Drawing.Point(755, 99)
        Me.linJigyoshoDetailColumn9.Name = "linJigyoshoDetailColumn9"
        Me.linJigyoshoDetailColumn9.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn9.TabIndex = 32
        Me.linJigyoshoDetailColumn9.TabStop = false
        '
        'linJigyoshoDetailRow2
        '
        Me.linJigyoshoDetailRow2.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Column
        Me.linJigyoshoDetailRow2.Location = New System.Drawing.Point(691, 99)
        Me.linJigyoshoDetailRow2.Name = "linJigyoshoDetailRow2"
        Me.linJigyoshoDetailRow2.Size = New System.Drawing.Size(136, 1)
        Me.linJigyoshoDetailRow2.TabIndex = 5
        Me.linJigyoshoDetailRow2.TabStop = false
        '
        'linJigyoshoDetailColumn5
        '
        Me.linJigyoshoDetailColumn5.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn5.Location = New System.Drawing.Point(480, 99)
        Me.linJigyoshoDetailColumn5.Name = "linJigyoshoDetailColumn5"
        Me.linJigyoshoDetailColumn5.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn5.TabIndex = 28
        Me.linJigyoshoDetailColumn5.TabStop = false
        '
        'linJigyoshoDetailColumn6
        '
        Me.linJigyoshoDetailColumn6.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn6.Location = New System.Drawing.Point(529, 99)
        Me.linJigyoshoDetailColumn6.Name = "linJigyoshoDetailColumn6"
        Me.linJigyoshoDetailColumn6.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn6.TabIndex = 29
        Me.linJigyoshoDetailColumn6.TabStop = false
        '
        'linJigyoshoDetailColumn7
        '
        Me.linJigyoshoDetailColumn7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.linJigyoshoDetailColumn7.Location = New System.Drawing.Point(577, 99)
        Me.linJigyoshoDetailColumn7.Name = "linJigyoshoDetailColumn7"
        Me.linJigyoshoDetailColumn7.Size = New System.Drawing.Size(1, 27)
        Me.linJigyoshoDetailColumn7.TabIndex = 30
        Me.linJigyoshoDetailColumn7.TabStop = false
        '
        'pnlJigyozei
        '
        Me.pnlJigyozei.BackColor = System.Drawing.Color.FromArgb(CType(CType(241,Byte),Integer), CType(CType(239,Byte),Integer), CType(CType(226,Byte),Integer))
        Me.pnlJigyozei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlJigyozei.Controls.Add(Me.lblJigyoshosuTitle)
        Me.pnlJigyozei.Controls.Add(Me.lblJigyozeiJugyoshasuTitle)
        Me.pnlJigyozei.Controls.Add(Me.lblJigyozeiTitle)
        Me.pnlJigyozei.Location = New System.Drawing.Point(653, 49)
        Me.pnlJigyozei.Name = "pnlJigyozei"
        Me.pnlJigyozei.Size = New System.Drawing.Size(176, 51)
        Me.pnlJigyozei.TabIndex = 23
        '
        'lblJigyoshosuTitle
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblJigyoshosuTitle.Appearance = Appearance20
        Me.lblJigyoshosuTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoshosuTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoshosuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshosuTitle.Location = New System.Drawing.Point(102, 25)
        Me.lblJigyoshosuTitle.Name = "lblJigyoshosuTitle"
        Me.lblJigyoshosuTitle.Size = New System.Drawing.Size(70, 15)
        Me.lblJigyoshosuTitle.TabIndex = 2
        Me.lblJigyoshosuTitle.Text = "事業所数"
        '
        'lblJigyozeiJugyoshasuTitle
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblJigyozeiJugyoshasuTitle.Appearance = Appearance21
        Me.lblJigyozeiJugyoshasuTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyozeiJugyoshasuTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyozeiJugyoshasuTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiJugyoshasuTitle.Location = New System.Drawing.Point(2, 25)
        Me.lblJigyozeiJugyoshasuTitle.Name = "lblJigyozeiJugyoshasuTitle"
        Me.lblJigyozeiJugyoshasuTitle.Size = New System.Drawing.Size(95, 15)
        Me.lblJigyozeiJugyoshasuTitle.TabIndex = 1
        Me.lblJigyozeiJugyoshasuTitle.Text = "従業者数等"
        '
        'lblJigyozeiTitle
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblJigyozeiTitle.Appearance = Appearance18
        Me.lblJigyozeiTitle.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyozeiTitle.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyozeiTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiTitle.Location = New System.Drawing.Point(10, 9)
        Me.lblJigyozeiTitle.Name = "lblJigyozeiTitle"
        Me.lblJigyozeiTitle.Size = New System.Drawing.Size(153, 15)
        Me.lblJigyozeiTitle.TabIndex = 0
        Me.lblJigyozeiTitle.Text = "事業税"
        '
        'lblJigyoshoInfoTitle
        '
        Me.lblJigyoshoInfoTitle.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoshoInfoTitle.Location = New System.Drawing.Point(30, 50)
        Me.lblJigyoshoInfoTitle.Name = "lblJigyoshoInfoTitle"
        Me.lblJigyoshoInfoTitle.Size = New System.Drawing.Size(100, 20)
        Me.lblJigyoshoInfoTitle.TabIndex = 2
        Me.lblJigyoshoInfoTitle.Text = "事業所情報"
        '
        'frmHtsJigyoshoInfoEntry
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.AutoScroll = false
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(1016, 696)
        Me.Controls.Add(Me.lblJigyoshoInfoTitle)
        Me.Controls.Add(Me.shtJigyoshoInfo)
        Me.Controls.Add(Me.txtGyoshuKbn)
        Me.Controls.Add(Me.lblGyoshuKbnTitle)
        Me.Controls.Add(Me.lblShihonkinTitle)
        Me.Controls.Add(Me.lblJigyozeiBunkatsuKijunTitle)
        Me.Controls.Add(Me.lblTaniTitle)
        Me.Controls.Add(Me.lblYen)
        Me.Controls.Add(Me.lblComma)
        Me.Controls.Add(Me.txtBunkatsuKijun)
        Me.Controls.Add(Me.txtShihonkin)
        Me.Controls.Add(Me.txtBunkatsuKijunTani1)
        Me.Controls.Add(Me.txtBunkatsuKijunTani2)
        Me.Controls.Add(Me.pnlJigyoshoDetailInfo)
        Me.Name = "frmHtsJigyoshoInfoEntry"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "事業所情報登録訂正"
        Me.Controls.SetChildIndex(Me.pnlJigyoshoDetailInfo, 0)
        Me.Controls.SetChildIndex(Me.txtBunkatsuKijunTani2, 0)
        Me.Controls.SetChildIndex(Me.txtBunkatsuKijunTani1, 0)
        Me.Controls.SetChildIndex(Me.txtShihonkin, 0)
        Me.Controls.SetChildIndex(Me.txtBunkatsuKijun, 0)
        Me.Controls.SetChildIndex(Me.lblComma, 0)
        Me.Controls.SetChildIndex(Me.lblYen, 0)
        Me.Controls.SetChildIndex(Me.lblTaniTitle, 0)
        Me.Controls.SetChildIndex(Me.lblJigyozeiBunkatsuKijunTitle, 0)
        Me.Controls.SetChildIndex(Me.lblShihonkinTitle, 0)
        Me.Controls.SetChildIndex(Me.lblGyoshuKbnTitle, 0)
        Me.Controls.SetChildIndex(Me.txtGyoshuKbn, 0)
        Me.Controls.SetChildIndex(Me.shtJigyoshoInfo, 0)
        Me.Controls.SetChildIndex(Me.lblJigyoshoInfoTitle, 0)
        Me.Controls.SetChildIndex(Me.btnAffirmation, 0)
        Me.Controls.SetChildIndex(Me.uclBaseFunction, 0)
        CType(Me.txtGyoshuKbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBunkatsuKijun,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtShihonkin,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBunkatsuKijunTani1,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtBunkatsuKijunTani2,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.shtJigyoshoInfo,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlJigyoshoDetailInfo.ResumeLayout(false)
        CType(Me.txtNumber,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJigyoshoName,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboTodoufuken,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboShichoson,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtAddress,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboShurui,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtTsukisu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.cboMatsujitsuKbn,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJugyoshasu,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJuminzei,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJigyozei,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.txtJigyoshosu,System.ComponentModel.ISupportInitialize).EndInit
        Me.pnlJigyozei.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub

End Class
