Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Report
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI2025.ServiceGateway
Imports Jalnorex.Pap05.ObjCommon2
Imports Jalnorex.Pap05.ObjCommon2.Ui
Imports gsObjFramework = Jalnorex.Pap05.Framework.UI
Imports gsObjCommon2 = Jalnorex.Pap05.ObjCommon2
Imports Jalnorex.Pap05.Framework.UI.ObjForm
Imports Jalnorex.Pap05.Framework.UI.GrapeCity
Imports Jalnorex.Pap05.Common2.Data
Imports Jalnorex.Pap05.Common2.Data.Entity
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Gsk.Data.Entity
Imports Jalnorex.Pap05.Hts.UI2025.Common

Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''  Required method for Designer support - do not modify
    '''  the contents of this method with the code editor.
    ''' </summary>
    '''-----------------------------------------------------------------------------
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine91
        '
        Me.JalnorexLine91.Location = New System.Drawing.Point(680, 1197)
        Me.JalnorexLine91.Name = "JalnorexLine91"
        Me.JalnorexLine91.Size = New System.Drawing.Size(1, 52)
        Me.JalnorexLine91.TabIndex = 2583
        Me.JalnorexLine91.TabStop = False
        '
        'JalnorexLine86
        '
        Me.JalnorexLine86.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine86.Location = New System.Drawing.Point(680, 1150)
        Me.JalnorexLine86.Name = "JalnorexLine86"
        Me.JalnorexLine86.Size = New System.Drawing.Size(1, 44)
        Me.JalnorexLine86.TabIndex = 2582
        Me.JalnorexLine86.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine134.LineWidth = 2
        Me.JalnorexLine134.Location = New System.Drawing.Point(508, 1302)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(316, 2)
        Me.JalnorexLine134.TabIndex = 2580
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine76
        '
        Me.JalnorexLine76.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine76.LineWidth = 2
        Me.JalnorexLine76.Location = New System.Drawing.Point(508, 1305)
        Me.JalnorexLine76.Name = "JalnorexLine76"
        Me.JalnorexLine76.Size = New System.Drawing.Size(316, 2)
        Me.JalnorexLine76.TabIndex = 2580
        Me.JalnorexLine76.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine126.Location = New System.Drawing.Point(508, 1250)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine126.TabIndex = 2578
        Me.JalnorexLine126.TabStop = False
        '
        'JalnorexLine101
        '
        Me.JalnorexLine101.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine101.Location = New System.Drawing.Point(508, 1248)
        Me.JalnorexLine101.Name = "JalnorexLine101"
        Me.JalnorexLine101.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine101.TabIndex = 2578
        Me.JalnorexLine101.TabStop = False
        '
        'JalnorexLine87
        '
        Me.JalnorexLine87.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine87.Location = New System.Drawing.Point(508, 1194)
        Me.JalnorexLine87.Name = "JalnorexLine87"
        Me.JalnorexLine87.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine87.TabIndex = 2578
        Me.JalnorexLine87.TabStop = False
        '
        'JalnorexLine85
        '
        Me.JalnorexLine85.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine85.Location = New System.Drawing.Point(508, 1117)
        Me.JalnorexLine85.Name = "JalnorexLine85"
        Me.JalnorexLine85.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine85.TabIndex = 2577
        Me.JalnorexLine85.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine68.Location = New System.Drawing.Point(508, 998)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine68.TabIndex = 1792
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine67.Location = New System.Drawing.Point(508, 968)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine67.TabIndex = 1791
        Me.JalnorexLine67.TabStop = False
        '
        'lbl14Calc12
        '
        Me.lbl14Calc12.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc12.IsEllipse = True
        Me.lbl14Calc12.Location = New System.Drawing.Point(610, 1041)
        Me.lbl14Calc12.Name = "lbl14Calc12"
        Me.lbl14Calc12.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc12.TabIndex = 2575
        Me.lbl14Calc12.TabStop = False
        Me.lbl14Calc12.Text = "13"
        Me.lbl14Calc12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14Calc11
        '
        Me.lbl14Calc11.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc11.IsEllipse = True
        Me.lbl14Calc11.Location = New System.Drawing.Point(586, 1041)
        Me.lbl14Calc11.Name = "lbl14Calc11"
        Me.lbl14Calc11.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc11.TabIndex = 2574
        Me.lbl14Calc11.TabStop = False
        Me.lbl14Calc11.Text = "12"
        Me.lbl14Calc11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14Calc111
        '
        Me.lbl14Calc111.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc111.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc111.IsEllipse = True
        Me.lbl14Calc111.Location = New System.Drawing.Point(562, 1041)
        Me.lbl14Calc111.Name = "lbl14Calc111"
        Me.lbl14Calc111.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc111.TabIndex = 2573
        Me.lbl14Calc111.TabStop = False
        Me.lbl14Calc111.Text = "11"
        Me.lbl14Calc111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14Calc10
        '
        Me.lbl14Calc10.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc10.IsEllipse = True
        Me.lbl14Calc10.Location = New System.Drawing.Point(538, 1041)
        Me.lbl14Calc10.Name = "lbl14Calc10"
        Me.lbl14Calc10.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc10.TabIndex = 2573
        Me.lbl14Calc10.TabStop = False
        Me.lbl14Calc10.Text = "10"
        Me.lbl14Calc10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14Calc09
        '
        Me.lbl14Calc09.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14Calc09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl14Calc09.IsEllipse = True
        Me.lbl14Calc09.Location = New System.Drawing.Point(514, 1041)
        Me.lbl14Calc09.Name = "lbl14Calc09"
        Me.lbl14Calc09.Size = New System.Drawing.Size(16, 16)
        Me.lbl14Calc09.TabIndex = 2572
        Me.lbl14Calc09.TabStop = False
        Me.lbl14Calc09.Text = "9"
        Me.lbl14Calc09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine77.Location = New System.Drawing.Point(508, 1092)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine77.TabIndex = 2571
        Me.JalnorexLine77.TabStop = False
        '
        'txtShotokuKingakuZeigaku
        '
        Me.txtShotokuKingakuZeigaku.BackColor = System.Drawing.Color.White
        Me.txtShotokuKingakuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingakuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShotokuKingakuZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKingakuZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShotokuKingakuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingakuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingakuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingakuZeigaku.Location = New System.Drawing.Point(392, 725)
        Me.txtShotokuKingakuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingakuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingakuZeigaku.Name = "txtShotokuKingakuZeigaku"
        Me.txtShotokuKingakuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShotokuKingakuZeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShotokuKingakuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingakuZeigaku.TabIndex = 40
        Me.txtShotokuKingakuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKingakuZeigaku.Value = Nothing
        '
        'txtNofuChihoHojin
        '
        Me.txtNofuChihoHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuChihoHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuChihoHojin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtNofuChihoHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNofuChihoHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtNofuChihoHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtNofuChihoHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuChihoHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuChihoHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtNofuChihoHojin.Location = New System.Drawing.Point(392, 1313)
        Me.txtNofuChihoHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuChihoHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuChihoHojin.Name = "txtNofuChihoHojin"
        Me.txtNofuChihoHojin.ReadOnly = True
        Me.txtNofuChihoHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNofuChihoHojin.Size = New System.Drawing.Size(108, 20)
        Me.txtNofuChihoHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuChihoHojin.TabIndex = 71
        Me.txtNofuChihoHojin.TabStop = False
        Me.txtNofuChihoHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuChihoHojin.Value = Nothing
        '
        'txtSozeiKojogaku
        '
        Me.txtSozeiKojogaku.BackColor = System.Drawing.Color.White
        Me.txtSozeiKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSozeiKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSozeiKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSozeiKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSozeiKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSozeiKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSozeiKojogaku.Location = New System.Drawing.Point(392, 1282)
        Me.txtSozeiKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSozeiKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSozeiKojogaku.Name = "txtSozeiKojogaku"
        Me.txtSozeiKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSozeiKojogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtSozeiKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSozeiKojogaku.TabIndex = 70
        Me.txtSozeiKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSozeiKojogaku.Value = Nothing
        '
        'txtKasokeiriKojogaku
        '
        Me.txtKasokeiriKojogaku.BackColor = System.Drawing.Color.White
        Me.txtKasokeiriKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasokeiriKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKasokeiriKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasokeiriKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKasokeiriKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasokeiriKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasokeiriKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasokeiriKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasokeiriKojogaku.Location = New System.Drawing.Point(392, 1251)
        Me.txtKasokeiriKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasokeiriKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasokeiriKojogaku.Name = "txtKasokeiriKojogaku"
        Me.txtKasokeiriKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKasokeiriKojogaku.Size = New System.Drawing.Size(108, 20)
        Me.txtKasokeiriKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasokeiriKojogaku.TabIndex = 69
        Me.txtKasokeiriKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKasokeiriKojogaku.Value = Nothing
        '
        'txtTotalChihoHojin
        '
        Me.txtTotalChihoHojin.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihoHojin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChihoHojin.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTotalChihoHojin.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChihoHojin.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChihoHojin.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChihoHojin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotalChihoHojin.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihoHojin.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChihoHojin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTotalChihoHojin.Location = New System.Drawing.Point(392, 1219)
        Me.txtTotalChihoHojin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChihoHojin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChihoHojin.Name = "txtTotalChihoHojin"
        Me.txtTotalChihoHojin.ReadOnly = True
        Me.txtTotalChihoHojin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTotalChihoHojin.Size = New System.Drawing.Size(108, 20)
        Me.txtTotalChihoHojin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChihoHojin.TabIndex = 68
        Me.txtTotalChihoHojin.TabStop = False
        Me.txtTotalChihoHojin.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTotalChihoHojin.Value = Nothing
        '
        'No48Label
        '
        Me.No48Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.No48Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.No48Label.IsEllipse = True
        Me.No48Label.Location = New System.Drawing.Point(364, 1313)
        Me.No48Label.Name = "lblNo48"
        Me.No48Label.Size = New System.Drawing.Size(20, 20)
        Me.No48Label.TabIndex = 2564
        Me.No48Label.TabStop = False
        Me.No48Label.Text = "51"
        Me.No48Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'No47Label
        '
        Me.No47Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.No47Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.No47Label.IsEllipse = True
        Me.No47Label.Location = New System.Drawing.Point(364, 1282)
        Me.No47Label.Name = "lblNo47"
        Me.No47Label.Size = New System.Drawing.Size(20, 20)
        Me.No47Label.TabIndex = 2563
        Me.No47Label.TabStop = False
        Me.No47Label.Text = "50"
        Me.No47Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'No46Label
        '
        Me.No46Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.No46Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.No46Label.IsEllipse = True
        Me.No46Label.Location = New System.Drawing.Point(364, 1252)
        Me.No46Label.Name = "lblNo46"
        Me.No46Label.Size = New System.Drawing.Size(20, 20)
        Me.No46Label.TabIndex = 2562
        Me.No46Label.TabStop = False
        Me.No46Label.Text = "49"
        Me.No46Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNo45Tsuika
        '
        Me.lblNo45Tsuika.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo45Tsuika.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblNo45Tsuika.IsEllipse = True
        Me.lblNo45Tsuika.Location = New System.Drawing.Point(364, 1219)
        Me.lblNo45Tsuika.Name = "lblNo45Tsuika"
        Me.lblNo45Tsuika.Size = New System.Drawing.Size(20, 20)
        Me.lblNo45Tsuika.TabIndex = 2561
        Me.lblNo45Tsuika.TabStop = False
        Me.lblNo45Tsuika.Text = "48"
        Me.lblNo45Tsuika.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48Calc5
        '
        Me.lbl48Calc5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl48Calc5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl48Calc5.IsEllipse = True
        Me.lbl48Calc5.Location = New System.Drawing.Point(295, 1313)
        Me.lbl48Calc5.Name = "lbl48Calc5"
        Me.lbl48Calc5.Size = New System.Drawing.Size(20, 20)
        Me.lbl48Calc5.TabIndex = 2560
        Me.lbl48Calc5.TabStop = False
        Me.lbl48Calc5.Text = "50"
        Me.lbl48Calc5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48Calc4
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lbl48Calc4.Appearance = Appearance1
        Me.lbl48Calc4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl48Calc4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl48Calc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl48Calc4.Location = New System.Drawing.Point(283, 1316)
        Me.lbl48Calc4.Name = "lbl48Calc4"
        Me.lbl48Calc4.Size = New System.Drawing.Size(12, 16)
        Me.lbl48Calc4.TabIndex = 2559
        Me.lbl48Calc4.Text = "－"
        '
        'lbl48Calc2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lbl48Calc2.Appearance = Appearance2
        Me.lbl48Calc2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl48Calc2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl48Calc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl48Calc2.Location = New System.Drawing.Point(251, 1316)
        Me.lbl48Calc2.Name = "lbl48Calc2"
        Me.lbl48Calc2.Size = New System.Drawing.Size(12, 16)
        Me.lbl48Calc2.TabIndex = 2558
        Me.lbl48Calc2.Text = "－"
        '
        'lbl48Calc3
        '
        Me.lbl48Calc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl48Calc3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl48Calc3.IsEllipse = True
        Me.lbl48Calc3.Location = New System.Drawing.Point(263, 1313)
        Me.lbl48Calc3.Name = "lbl48Calc3"
        Me.lbl48Calc3.Size = New System.Drawing.Size(20, 20)
        Me.lbl48Calc3.TabIndex = 2557
        Me.lbl48Calc3.TabStop = False
        Me.lbl48Calc3.Text = "49"
        Me.lbl48Calc3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl48Calc1
        '
        Me.lbl48Calc1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl48Calc1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl48Calc1.IsEllipse = True
        Me.lbl48Calc1.Location = New System.Drawing.Point(231, 1313)
        Me.lbl48Calc1.Name = "lbl48Calc1"
        Me.lbl48Calc1.Size = New System.Drawing.Size(20, 20)
        Me.lbl48Calc1.TabIndex = 2556
        Me.lbl48Calc1.TabStop = False
        Me.lbl48Calc1.Text = "48"
        Me.lbl48Calc1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNofuChihohouzin
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNofuChihohouzin.Appearance = Appearance3
        Me.lblNofuChihohouzin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNofuChihohouzin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblNofuChihohouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuChihohouzin.JustifyFull = True
        Me.lblNofuChihohouzin.Location = New System.Drawing.Point(35, 1312)
        Me.lblNofuChihohouzin.Name = "lblNofuChihohouzin"
        Me.lblNofuChihohouzin.Size = New System.Drawing.Size(185, 22)
        Me.lblNofuChihohouzin.TabIndex = 2555
        Me.lblNofuChihohouzin.Text = "納付すべき特別法人事業税額"
        '
        'lblSozeiJouyaku
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSozeiJouyaku.Appearance = Appearance4
        Me.lblSozeiJouyaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSozeiJouyaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSozeiJouyaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSozeiJouyaku.JustifyFull = True
        Me.lblSozeiJouyaku.Location = New System.Drawing.Point(35, 1281)
        Me.lblSozeiJouyaku.Name = "lblSozeiJouyaku"
        Me.lblSozeiJouyaku.Size = New System.Drawing.Size(280, 22)
        Me.lblSozeiJouyaku.TabIndex = 2554
        Me.lblSozeiJouyaku.Text = "租税条約の実施に係る特別法人事業税額の控除額"
        '
        'lblKasoukeiriKoujogaku
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKasoukeiriKoujogaku.Appearance = Appearance5
        Me.lblKasoukeiriKoujogaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasoukeiriKoujogaku.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasoukeiriKoujogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoukeiriKoujogaku.JustifyFull = True
        Me.lblKasoukeiriKoujogaku.Location = New System.Drawing.Point(35, 1250)
        Me.lblKasoukeiriKoujogaku.Name = "lblKasoukeiriKoujogaku"
        Me.lblKasoukeiriKoujogaku.Size = New System.Drawing.Size(280, 22)
        Me.lblKasoukeiriKoujogaku.TabIndex = 2553
        Me.lblKasoukeiriKoujogaku.Text = "仮装経理に基づく特別法人事業税額の控除額"
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine136.Location = New System.Drawing.Point(0, 1340)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine136.TabIndex = 2552
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine135.Location = New System.Drawing.Point(0, 1338)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine135.TabIndex = 2552
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine130.Location = New System.Drawing.Point(0, 1307)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine130.TabIndex = 2552
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine129.Location = New System.Drawing.Point(0, 1245)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine129.TabIndex = 2551
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine128.Location = New System.Drawing.Point(360, 1213)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(1, 125)
        Me.JalnorexLine128.TabIndex = 2550
        Me.JalnorexLine128.TabStop = False
        '
        'lblTotalChihohouzinCalc3
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTotalChihohouzinCalc3.Appearance = Appearance6
        Me.lblTotalChihohouzinCalc3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohouzinCalc3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohouzinCalc3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohouzinCalc3.Location = New System.Drawing.Point(264, 1220)
        Me.lblTotalChihohouzinCalc3.Name = "lblTotalChihohouzinCalc3"
        Me.lblTotalChihohouzinCalc3.Size = New System.Drawing.Size(12, 16)
        Me.lblTotalChihohouzinCalc3.TabIndex = 2549
        Me.lblTotalChihohouzinCalc3.Text = "＋"
        '
        'lblTotalChihohouzinCalc4
        '
        Me.lblTotalChihohouzinCalc4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohouzinCalc4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohouzinCalc4.IsEllipse = True
        Me.lblTotalChihohouzinCalc4.Location = New System.Drawing.Point(279, 1218)
        Me.lblTotalChihohouzinCalc4.Name = "lblTotalChihohouzinCalc4"
        Me.lblTotalChihohouzinCalc4.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohouzinCalc4.TabIndex = 2548
        Me.lblTotalChihohouzinCalc4.TabStop = False
        Me.lblTotalChihohouzinCalc4.Text = "47"
        Me.lblTotalChihohouzinCalc4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohouzinCalc2
        '
        Me.lblTotalChihohouzinCalc2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohouzinCalc2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTotalChihohouzinCalc2.IsEllipse = True
        Me.lblTotalChihohouzinCalc2.Location = New System.Drawing.Point(241, 1218)
        Me.lblTotalChihohouzinCalc2.Name = "lblTotalChihohouzinCalc2"
        Me.lblTotalChihohouzinCalc2.Size = New System.Drawing.Size(20, 20)
        Me.lblTotalChihohouzinCalc2.TabIndex = 2547
        Me.lblTotalChihohouzinCalc2.TabStop = False
        Me.lblTotalChihohouzinCalc2.Text = "46"
        Me.lblTotalChihohouzinCalc2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotalChihohouzin
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTotalChihohouzin.Appearance = Appearance7
        Me.lblTotalChihohouzin.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChihohouzin.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTotalChihohouzin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChihohouzin.JustifyFull = True
        Me.lblTotalChihohouzin.Location = New System.Drawing.Point(35, 1218)
        Me.lblTotalChihohouzin.Name = "lblTotalChihohouzin"
        Me.lblTotalChihohouzin.Size = New System.Drawing.Size(185, 22)
        Me.lblTotalChihohouzin.TabIndex = 2546
        Me.lblTotalChihohouzin.Text = "合計特別法人事業税額"
        '
        'txtShunyuwariZeigaku
        '
        Me.txtShunyuwariZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShunyuwariZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtShunyuwariZeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShunyuwariZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShunyuwariZeigaku.DisabledForeColor = System.Drawing.Color.Black
    End Sub

End Class
