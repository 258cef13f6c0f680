Imports Jalnorex.Pap05.Framework.UI

Partial Public Class frmHtsYoteiDofukenSono2Jiyo
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblZennenMeisaiNoufuHojinzei6
        '
        Me.lblZennenMeisaiNoufuHojinzei6.Location = New System.Drawing.Point(562, 356)
        Me.lblZennenMeisaiNoufuHojinzei6.Name = "lblZennenMeisaiNoufuHojinzei6"
        Me.lblZennenMeisaiNoufuHojinzei6.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei6.TabIndex = 2574
        Me.lblZennenMeisaiNoufuHojinzei6.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei6.Text = "26"
        Me.lblZennenMeisaiNoufuHojinzei6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiNoufuHojinzei4
        '
        Me.lblZennenMeisaiNoufuHojinzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei4.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzei4.Location = New System.Drawing.Point(536, 356)
        Me.lblZennenMeisaiNoufuHojinzei4.Name = "lblZennenMeisaiNoufuHojinzei4"
        Me.lblZennenMeisaiNoufuHojinzei4.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei4.TabIndex = 2573
        Me.lblZennenMeisaiNoufuHojinzei4.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei4.Text = "25"
        Me.lblZennenMeisaiNoufuHojinzei4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblZennenMeisaiNoufuHojinzei2
        '
        Me.lblZennenMeisaiNoufuHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.lblZennenMeisaiNoufuHojinzei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZennenMeisaiNoufuHojinzei2.IsEllipse = True
        Me.lblZennenMeisaiNoufuHojinzei2.Location = New System.Drawing.Point(510, 356)
        Me.lblZennenMeisaiNoufuHojinzei2.Name = "lblZennenMeisaiNoufuHojinzei2"
        Me.lblZennenMeisaiNoufuHojinzei2.Size = New System.Drawing.Size(12, 12)
        Me.lblZennenMeisaiNoufuHojinzei2.TabIndex = 2572
        Me.lblZennenMeisaiNoufuHojinzei2.TabStop = False
        Me.lblZennenMeisaiNoufuHojinzei2.Text = "24"
        Me.lblZennenMeisaiNoufuHojinzei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(508, 417)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine77.TabIndex = 2571
        Me.JalnorexLine77.TabStop = False
        '
        'txtD1ZennenShotokuwariShotokuZeigaku
        '
        Me.txtD1ZennenShotokuwariShotokuZeigaku.BackColor = System.Drawing.Color.White
        Me.txtD1ZennenShotokuwariShotokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ZennenShotokuwariShotokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ZennenShotokuwariShotokuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ZennenShotokuwariShotokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShotokuwariShotokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Location = New System.Drawing.Point(394, 135)
        Me.txtD1ZennenShotokuwariShotokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ZennenShotokuwariShotokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Name = "txtD1ZennenShotokuwariShotokuZeigaku"
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ZennenShotokuwariShotokuZeigaku.TabIndex = 3
        Me.txtD1ZennenShotokuwariShotokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ZennenShotokuwariShotokuZeigaku.Value = Nothing
        '
        'txtNofuChihoHojin
        '
        Me.txtNofuChihoHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuChihoHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuChihoHojin.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtNofuChihoHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuChihoHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuChihoHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuChihoHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuChihoHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuChihoHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuChihoHojin.Location = New System.Drawing.Point(394, 1264)
        Me.txtNofuChihoHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuChihoHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuChihoHojin.Name = "txtNofuChihoHojin"
        Me.txtNofuChihoHojin.ReadOnly = True
        Me.txtNofuChihoHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtNofuChihoHojin.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuChihoHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuChihoHojin.TabIndex = 0
        Me.txtNofuChihoHojin.TabStop = False
        Me.txtNofuChihoHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuChihoHojin.Value = Nothing
        '
        'txtSozeiKojogaku
        '
        Me.txtSozeiKojogaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtSozeiKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiKojogaku.Location = New System.Drawing.Point(394, 1235)
        Me.txtSozeiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiKojogaku.Name = "txtSozeiKojogaku"
        Me.txtSozeiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtSozeiKojogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSozeiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiKojogaku.TabIndex = 43
        Me.txtSozeiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeiKojogaku.Value = Nothing
        '
        'txtKasokeiriKojogaku
        '
        Me.txtKasokeiriKojogaku.BackColor = System.Drawing.Color.White
        Me.txtKasokeiriKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasokeiriKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtKasokeiriKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasokeiriKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasokeiriKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasokeiriKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKasokeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasokeiriKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasokeiriKojogaku.Location = New System.Drawing.Point(394, 1206)
        Me.txtKasokeiriKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasokeiriKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasokeiriKojogaku.Name = "txtKasokeiriKojogaku"
        Me.txtKasokeiriKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtKasokeiriKojogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasokeiriKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtKasokeiriKojogaku.TabIndex = 42
        Me.txtKasokeiriKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasokeiriKojogaku.Value = Nothing
        '
        'txtTotalChihoHojin
        '
        Me.txtTotalChihoHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihoHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChihoHojin.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTotalChihoHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChihoHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihoHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChihoHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotalChihoHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChihoHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotalChihoHojin.Location = New System.Drawing.Point(394, 1177)
        Me.txtTotalChihoHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChihoHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChihoHojin.Name = "txtTotalChihoHojin"
        Me.txtTotalChihoHojin.ReadOnly = True
        Me.txtTotalChihoHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtTotalChihoHojin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalChihoHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihoHojin.TabIndex = 0
        Me.txtTotalChihoHojin.TabStop = False
        Me.txtTotalChihoHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalChihoHojin.Value = Nothing
        '
        'lblNofuChihoHojinNo
        '
        Me.lblNofuChihoHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuChihoHojinNo.IsEllipse = True
        Me.lblNofuChihoHojinNo.Location = New System.Drawing.Point(366, 1264)
        Me.lblNofuChihoHojinNo.Name = "lblNofuChihoHojinNo"
        Me.lblNofuChihoHojinNo.Size = New System.Drawing.Size(20, 20)
        Me.lblNofuChihoHojinNo.TabIndex = 2564
        Me.lblNofuChihoHojinNo.TabStop = False
        Me.lblNofuChihoHojinNo.Text = "69"
        Me.lblNofuChihoHojinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSozeiKojogakuNo
        '
        Me.lblSozeiKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSozeiKojogakuNo.IsEllipse = True
        Me.lblSozeiKojogakuNo.Location = New System.Drawing.Point(366, 1235)
        Me.lblSozeiKojogakuNo.Name = "lblSozeiKojogakuNo"
        Me.lblSozeiKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblSozeiKojogakuNo.TabIndex = 2563
        Me.lblSozeiKojogakuNo.TabStop = False
        Me.lblSozeiKojogakuNo.Text = "68"
        Me.lblSozeiKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKasokeiriKojogakuNo
        '
        Me.lblKasokeiriKojogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasokeiriKojogakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKasokeiriKojogakuNo.IsEllipse = True
        Me.lblKasokeiriKojogakuNo.Location = New System.Drawing.Point(366, 1206)
        Me.lblKasokeiriKojogakuNo.Name = "lblKasokeiriKojogakuNo"
        Me.lblKasokeiriKojogakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblKasokeiriKojogakuNo.TabIndex = 2562
        Me.lblKasokeiriKojogakuNo.TabStop = False
        Me.lblKasokeiriKojogakuNo.Text = "67"
        Me.lblKasokeiriKojogakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihoHojinNo
        '
        Me.lblTotalChihoHojinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojinNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihoHojinNo.IsEllipse = True
        Me.lblTotalChihoHojinNo.Location = New System.Drawing.Point(366, 1177)
        Me.lblTotalChihoHojinNo.Name = "lblTotalChihoHojinNo"
        Me.lblTotalChihoHojinNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihoHojinNo.TabIndex = 2561
        Me.lblTotalChihoHojinNo.TabStop = False
        Me.lblTotalChihoHojinNo.Text = "66"
        Me.lblTotalChihoHojinNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuChihoHojin6
        '
        Me.lblNofuChihoHojin6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuChihoHojin6.IsEllipse = True
        Me.lblNofuChihoHojin6.Location = New System.Drawing.Point(317, 1264)
        Me.lblNofuChihoHojin6.Name = "lblNofuChihoHojin6"
        Me.lblNofuChihoHojin6.Size = New System.Drawing.Size(20, 20)
        Me.lblNofuChihoHojin6.TabIndex = 2560
        Me.lblNofuChihoHojin6.TabStop = False
        Me.lblNofuChihoHojin6.Text = "68"
        Me.lblNofuChihoHojin6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuChihoHojin5
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblNofuChihoHojin5.Appearance = Appearance20
        Me.lblNofuChihoHojin5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuChihoHojin5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuChihoHojin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin5.Location = New System.Drawing.Point(302, 1266)
        Me.lblNofuChihoHojin5.Name = "lblNofuChihoHojin5"
        Me.lblNofuChihoHojin5.Size = New System.Drawing.Size(12, 16)
        Me.lblNofuChihoHojin5.TabIndex = 2559
        Me.lblNofuChihoHojin5.Text = "－"
        '
        'lblNofuChihoHojin3
        '
        Appearance21.TextHAlignAsString = "Center"
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblNofuChihoHojin3.Appearance = Appearance21
        Me.lblNofuChihoHojin3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuChihoHojin3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuChihoHojin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin3.Location = New System.Drawing.Point(264, 1266)
        Me.lblNofuChihoHojin3.Name = "lblNofuChihoHojin3"
        Me.lblNofuChihoHojin3.Size = New System.Drawing.Size(12, 16)
        Me.lblNofuChihoHojin3.TabIndex = 2558
        Me.lblNofuChihoHojin3.Text = "－"
        '
        'lblNofuChihoHojin4
        '
        Me.lblNofuChihoHojin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuChihoHojin4.IsEllipse = True
        Me.lblNofuChihoHojin4.Location = New System.Drawing.Point(279, 1264)
        Me.lblNofuChihoHojin4.Name = "lblNofuChihoHojin4"
        Me.lblNofuChihoHojin4.Size = New System.Drawing.Size(20, 20)
        Me.lblNofuChihoHojin4.TabIndex = 2557
        Me.lblNofuChihoHojin4.TabStop = False
        Me.lblNofuChihoHojin4.Text = "67"
        Me.lblNofuChihoHojin4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuChihoHojin2
        '
        Me.lblNofuChihoHojin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNofuChihoHojin2.IsEllipse = True
        Me.lblNofuChihoHojin2.Location = New System.Drawing.Point(241, 1264)
        Me.lblNofuChihoHojin2.Name = "lblNofuChihoHojin2"
        Me.lblNofuChihoHojin2.Size = New System.Drawing.Size(20, 20)
        Me.lblNofuChihoHojin2.TabIndex = 2556
        Me.lblNofuChihoHojin2.TabStop = False
        Me.lblNofuChihoHojin2.Text = "66"
        Me.lblNofuChihoHojin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuChihoHojin1
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblNofuChihoHojin1.Appearance = Appearance22
        Me.lblNofuChihoHojin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuChihoHojin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuChihoHojin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihoHojin1.JustifyFull = True
        Me.lblNofuChihoHojin1.Location = New System.Drawing.Point(35, 1263)
        Me.lblNofuChihoHojin1.Name = "lblNofuChihoHojin1"
        Me.lblNofuChihoHojin1.Size = New System.Drawing.Size(185, 22)
        Me.lblNofuChihoHojin1.TabIndex = 2555
        Me.lblNofuChihoHojin1.Text = "納付すべき特別法人事業税額"
        '
        'lblSozeiKojogaku
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblSozeiKojogaku.Appearance = Appearance23
        Me.lblSozeiKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiKojogaku.JustifyFull = True
        Me.lblSozeiKojogaku.Location = New System.Drawing.Point(35, 1234)
        Me.lblSozeiKojogaku.Name = "lblSozeiKojogaku"
        Me.lblSozeiKojogaku.Size = New System.Drawing.Size(280, 22)
        Me.lblSozeiKojogaku.TabIndex = 2554
        Me.lblSozeiKojogaku.Text = "租税条約の実施に係る特別法人事業税額の控除額"
        '
        'lblKasokeiriKojogaku
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKasokeiriKojogaku.Appearance = Appearance24
        Me.lblKasokeiriKojogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasokeiriKojogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasokeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasokeiriKojogaku.JustifyFull = True
        Me.lblKasokeiriKojogaku.Location = New System.Drawing.Point(35, 1205)
        Me.lblKasokeiriKojogaku.Name = "lblKasokeiriKojogaku"
        Me.lblKasokeiriKojogaku.Size = New System.Drawing.Size(280, 22)
        Me.lblKasokeiriKojogaku.TabIndex = 2553
        Me.lblKasokeiriKojogaku.Text = "仮装経理に基づく特別法人事業税額の控除額"
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine130.Location = New System.Drawing.Point(0, 1259)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine130.TabIndex = 2552
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine129.Location = New System.Drawing.Point(0, 1201)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine129.TabIndex = 2551
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine128.Location = New System.Drawing.Point(360, 1172)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1, 117)
        Me.JalnorexLine128.TabIndex = 2550
        Me.JalnorexLine128.TabStop = False
        '
        'lblTotalChihoHojin4
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblTotalChihoHojin4.Appearance = Appearance25
        Me.lblTotalChihoHojin4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihoHojin4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihoHojin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojin4.Location = New System.Drawing.Point(264, 1180)
        Me.lblTotalChihoHojin4.Name = "lblTotalChihoHojin4"
        Me.lblTotalChihoHojin4.Size = New System.Drawing.Size(12, 16)
        Me.lblTotalChihoHojin4.TabIndex = 2549
        Me.lblTotalChihoHojin4.Text = "＋"
        '
        'lblTotalChihoHojin5
        '
        Me.lblTotalChihoHojin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojin5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihoHojin5.IsEllipse = True
        Me.lblTotalChihoHojin5.Location = New System.Drawing.Point(279, 1177)
        Me.lblTotalChihoHojin5.Name = "lblTotalChihoHojin5"
        Me.lblTotalChihoHojin5.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihoHojin5.TabIndex = 2548
        Me.lblTotalChihoHojin5.TabStop = False
        Me.lblTotalChihoHojin5.Text = "64"
        Me.lblTotalChihoHojin5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihoHojin3
        '
        Me.lblTotalChihoHojin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojin3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihoHojin3.IsEllipse = True
        Me.lblTotalChihoHojin3.Location = New System.Drawing.Point(241, 1177)
        Me.lblTotalChihoHojin3.Name = "lblTotalChihoHojin3"
        Me.lblTotalChihoHojin3.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihoHojin3.TabIndex = 2547
        Me.lblTotalChihoHojin3.TabStop = False
        Me.lblTotalChihoHojin3.Text = "63"
        Me.lblTotalChihoHojin3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihoHojin1
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblTotalChihoHojin1.Appearance = Appearance26
        Me.lblTotalChihoHojin1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihoHojin1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihoHojin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihoHojin1.JustifyFull = True
        Me.lblTotalChihoHojin1.Location = New System.Drawing.Point(35, 1176)
        Me.lblTotalChihoHojin1.Name = "lblTotalChihoHojin1"
        Me.lblTotalChihoHojin1.Size = New System.Drawing.Size(185, 22)
        Me.lblTotalChihoHojin1.TabIndex = 2546
        Me.lblTotalChihoHojin1.Text = "合計特別法人事業税額"
        '
        'txtD1ShotokuwariZeigaku
        '
        Me.txtD1ShotokuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD1ShotokuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtD1ShotokuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtD1ShotokuwariZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtD1ShotokuwariZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtD1ShotokuwariZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtD1ShotokuwariZeigaku.Location = New System.Drawing.Point(394, 1070)
        Me.txtD1ShotokuwariZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtD1ShotokuwariZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtD1ShotokuwariZeigaku.Name = "txtD1ShotokuwariZeigaku"
        Me.txtD1ShotokuwariZeigaku.ReadOnly = True
        Me.txtD1ShotokuwariZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection("Ctrl+Add|Ctrl+Subtract|Ctrl+Multiply|Ctrl+Divide|Enter|Shift+Enter", New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.EditNext, GrapeCity.Win.Input.KeyActions.EditPrevious})
        Me.txtD1ShotokuwariZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtD1ShotokuwariZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtD1ShotokuwariZeigaku.TabIndex = 0
        Me.txtD1ShotokuwariZeigaku.TabStop = False
        Me.txtD1ShotokuwariZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtD1ShotokuwariZeigaku.Value = Nothing
        '
        'lblD2ShotokuwariZeiritsu
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblD2ShotokuwariZeiritsu.Appearance = Appearance27
        Me.lblD2ShotokuwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD2ShotokuwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD2ShotokuwariZeiritsu.Enabled = False
        Me.lblD2ShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD2ShotokuwariZeiritsu.Location = New System.Drawing.Point(362, 1110)
        Me.lblD2ShotokuwariZeiritsu.Name = "lblD2ShotokuwariZeiritsu"
        Me.lblD2ShotokuwariZeiritsu.Size = New System.Drawing.Size(28, 15)
        Me.lblD2ShotokuwariZeiritsu.TabIndex = 2543
        Me.lblD2ShotokuwariZeiritsu.Text = "/100"
        '
        'lblD1ShotokuwariZeiritsu
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblD1ShotokuwariZeiritsu.Appearance = Appearance28
        Me.lblD1ShotokuwariZeiritsu.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblD1ShotokuwariZeiritsu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblD1ShotokuwariZeiritsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuwariZeiritsu.Location = New System.Drawing.Point(363, 1073)
        Me.lblD1ShotokuwariZeiritsu.Name = "lblD1ShotokuwariZeiritsu"
        Me.lblD1ShotokuwariZeiritsu.Size = New System.Drawing.Size(26, 15)
        Me.lblD1ShotokuwariZeiritsu.TabIndex = 2542
        Me.lblD1ShotokuwariZeiritsu.Text = "/100"
        '
        'txtD1ShotokuwariZeiritsu
        '
        Me.txtD1ShotokuwariZeiritsu.BackColor = System.Drawing.Color.White
        Me.txtD1ShotokuwariZeiritsu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtD1ShotokuwariZeiritsu.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtD1ShotokuwariZeiritsu.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtD1ShotokuwariZeiritsu.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtD1ShotokuwariZeiritsu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.0", "", "", "-", "", "", "")
    End Sub

End Class
