Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Common.UI
Imports Jalnorex.Pap05.Common.Data
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsC06x05x02
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーによって生成されたコード "

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
        Dim appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKojoGakuKei
        '
        Me.txtKojoGakuKei.ReadOnly = True
        Me.txtKojoGakuKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoGakuKei.Size = New System.Drawing.Size(136, 21)
        Me.txtKojoGakuKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGakuKei.TabIndex = 14
        Me.txtKojoGakuKei.TabStop = False
        Me.txtKojoGakuKei.Value = Nothing
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine43.Location = New System.Drawing.Point(680, 62)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(1, 480)
        Me.JalnorexLine43.TabIndex = 1780
        Me.JalnorexLine43.TabStop = False
        '
        'lblShihontouKingaku1
        '
        appearance21.TextVAlignAsString = "Middle"
        Me.lblShihontouKingaku1.Appearance = appearance21
        Me.lblShihontouKingaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKingaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihontouKingaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblShihontouKingaku1.Location = New System.Drawing.Point(416, 64)
        Me.lblShihontouKingaku1.Name = "lblShihontouKingaku1"
        Me.lblShihontouKingaku1.Size = New System.Drawing.Size(240, 30)
        Me.lblShihontouKingaku1.TabIndex = 1784
        Me.lblShihontouKingaku1.Text = "資本金等の額"
        '
        'txtShihontouKingaku
        '
        Me.txtShihontouKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihontouKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShihontouKingaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShihontouKingaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShihontouKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShihontouKingaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShihontouKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihontouKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihontouKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShihontouKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShihontouKingaku.Location = New System.Drawing.Point(684, 68)
        Me.txtShihontouKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShihontouKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShihontouKingaku.Name = "txtShihontouKingaku"
        Me.txtShihontouKingaku.ReadOnly = True
        Me.txtShihontouKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShihontouKingaku.Size = New System.Drawing.Size(136, 21)
        Me.txtShihontouKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShihontouKingaku.TabIndex = 11
        Me.txtShihontouKingaku.TabStop = False
        Me.txtShihontouKingaku.Value = Nothing
        '
        'lblShihontouKingakuKeisan
        '
        appearance22.TextVAlignAsString = "Middle"
        Me.lblShihontouKingakuKeisan.Appearance = appearance22
        Me.lblShihontouKingakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblShihontouKingakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblShihontouKingakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShihontouKingakuKeisan.JustifyFull = True
        Me.lblShihontouKingakuKeisan.Location = New System.Drawing.Point(416, 40)
        Me.lblShihontouKingakuKeisan.Name = "lblShihontouKingakuKeisan"
        Me.lblShihontouKingakuKeisan.Size = New System.Drawing.Size(408, 22)
        Me.lblShihontouKingakuKeisan.TabIndex = 1779
        Me.lblShihontouKingakuKeisan.Text = "資本金等の額の計算"
        '
        'TransparentNo5Label
        '
        Me.TransparentNo5Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!)
        Me.TransparentNo5Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentNo5Label.IsEllipse = True
        Me.TransparentNo5Label.Location = New System.Drawing.Point(136, 214)
        Me.TransparentNo5Label.Name = "lblNo5_24"
        Me.TransparentNo5Label.Size = New System.Drawing.Size(14, 14)
        Me.TransparentNo5Label.TabIndex = 1778
        Me.TransparentNo5Label.TabStop = False
        Me.TransparentNo5Label.Text = "23"
        Me.TransparentNo5Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransparentNo3Label
        '
        Me.TransparentNo3Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentNo3Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentNo3Label.IsEllipse = True
        Me.TransparentNo3Label.Location = New System.Drawing.Point(110, 146)
        Me.TransparentNo3Label.Name = "lblNo3_35"
        Me.TransparentNo3Label.Size = New System.Drawing.Size(14, 14)
        Me.TransparentNo3Label.TabIndex = 1775
        Me.TransparentNo3Label.TabStop = False
        Me.TransparentNo3Label.Text = "35"
        Me.TransparentNo3Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TransparentNo2Label
        '
        Me.TransparentNo2Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentNo2Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentNo2Label.IsEllipse = True
        Me.TransparentNo2Label.Location = New System.Drawing.Point(110, 112)
        Me.TransparentNo2Label.Name = "lblNo2_34"
        Me.TransparentNo2Label.Size = New System.Drawing.Size(14, 14)
        Me.TransparentNo2Label.TabIndex = 1774
        Me.TransparentNo2Label.TabStop = False
        Me.TransparentNo2Label.Text = "34"
        Me.TransparentNo2Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtKoyoAnteiKojoGaku
        '
        Me.txtKoyoAnteiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoAnteiKojoGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKoyoAnteiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKoyoAnteiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKoyoAnteiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKoyoAnteiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoAnteiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKoyoAnteiKojoGaku.Location = New System.Drawing.Point(272, 340)
        Me.txtKoyoAnteiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKoyoAnteiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKoyoAnteiKojoGaku.Name = "txtKoyoAnteiKojoGaku"
        Me.txtKoyoAnteiKojoGaku.ReadOnly = True
        Me.txtKoyoAnteiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKoyoAnteiKojoGaku.Size = New System.Drawing.Size(136, 21)
        Me.txtKoyoAnteiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKoyoAnteiKojoGaku.TabIndex = 8
        Me.txtKoyoAnteiKojoGaku.TabStop = False
        Me.txtKoyoAnteiKojoGaku.Value = Nothing
        '
        'txtKazeiHyojunFukakachi
        '
        Me.txtKazeiHyojunFukakachi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunFukakachi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiHyojunFukakachi.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKazeiHyojunFukakachi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiHyojunFukakachi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiHyojunFukakachi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiHyojunFukakachi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunFukakachi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunFukakachi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiHyojunFukakachi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKazeiHyojunFukakachi.Location = New System.Drawing.Point(272, 409)
        Me.txtKazeiHyojunFukakachi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiHyojunFukakachi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiHyojunFukakachi.Name = "txtKazeiHyojunFukakachi"
        Me.txtKazeiHyojunFukakachi.ReadOnly = True
        Me.txtKazeiHyojunFukakachi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiHyojunFukakachi.Size = New System.Drawing.Size(136, 21)
        Me.txtKazeiHyojunFukakachi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiHyojunFukakachi.TabIndex = 10
        Me.txtKazeiHyojunFukakachi.TabStop = False
        Me.txtKazeiHyojunFukakachi.Value = Nothing
        '
        'lblNo1
        '
        Me.lblNo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo1.JustifyFull = True
        Me.lblNo1.Location = New System.Drawing.Point(247, 70)
        Me.lblNo1.Name = "lblNo1"
        Me.lblNo1.Size = New System.Drawing.Size(20, 16)
        Me.lblNo1.TabIndex = 1770
        Me.lblNo1.Text = "①"
        '
        'lblZenkiJikosisanHiritsu3
        '
        Me.lblZenkiJikosisanHiritsu3.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.lblZenkiJikosisanHiritsu3.Location = New System.Drawing.Point(76, 316)
        Me.lblZenkiJikosisanHiritsu3.Name = "lblZenkiJikosisanHiritsu3"
        Me.lblZenkiJikosisanHiritsu3.Size = New System.Drawing.Size(28, 1)
        Me.lblZenkiJikosisanHiritsu3.TabIndex = 1769
        Me.lblZenkiJikosisanHiritsu3.TabStop = False
        '
        'lblZenkiJikosisanHiritsu4
        '
        appearance23.TextHAlignAsString = "Center"
        appearance23.TextVAlignAsString = "Middle"
        Me.lblZenkiJikosisanHiritsu4.Appearance = appearance23
        Me.lblZenkiJikosisanHiritsu4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiJikosisanHiritsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiJikosisanHiritsu4.Location = New System.Drawing.Point(81, 318)
        Me.lblZenkiJikosisanHiritsu4.Name = "lblZenkiJikosisanHiritsu4"
        Me.lblZenkiJikosisanHiritsu4.Size = New System.Drawing.Size(22, 13)
        Me.lblZenkiJikosisanHiritsu4.TabIndex = 1768
        Me.lblZenkiJikosisanHiritsu4.Text = "100"
        '
        'lblZenkiJikosisanHiritsu2
        '
        appearance24.TextHAlignAsString = "Center"
        appearance24.TextVAlignAsString = "Middle"
        Me.lblZenkiJikosisanHiritsu2.Appearance = appearance24
        Me.lblZenkiJikosisanHiritsu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZenkiJikosisanHiritsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiJikosisanHiritsu2.Location = New System.Drawing.Point(84, 304)
        Me.lblZenkiJikosisanHiritsu2.Name = "lblZenkiJikosisanHiritsu2"
        Me.lblZenkiJikosisanHiritsu2.Size = New System.Drawing.Size(16, 13)
        Me.lblZenkiJikosisanHiritsu2.TabIndex = 1767
        Me.lblZenkiJikosisanHiritsu2.Text = "70"
        '
        'lblTani1
        '
        appearance25.TextVAlignAsString = "Middle"
        Me.lblTani1.Appearance = appearance25
        Me.lblTani1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTani1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTani1.Location = New System.Drawing.Point(392, 266)
        Me.lblTani1.Name = "lblTani1"
        Me.lblTani1.Size = New System.Drawing.Size(16, 32)
        Me.lblTani1.TabIndex = 1766
        Me.lblTani1.Text = "％"
        '
        'lblKazeiHyojunFukakachiNo
        '
        Me.lblKazeiHyojunFukakachiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojunFukakachiNo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiHyojunFukakachiNo.JustifyFull = True
        Me.lblKazeiHyojunFukakachiNo.Location = New System.Drawing.Point(247, 411)
        Me.lblKazeiHyojunFukakachiNo.Name = "lblKazeiHyojunFukakachiNo"
        Me.lblKazeiHyojunFukakachiNo.Size = New System.Drawing.Size(20, 16)
        Me.lblKazeiHyojunFukakachiNo.TabIndex = 1764
        Me.lblKazeiHyojunFukakachiNo.Text = "⑪"
        '
        'lblNo9
        '
        Me.lblNo9.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo9.JustifyFull = True
        Me.lblNo9.Location = New System.Drawing.Point(247, 342)
        Me.lblNo9.Name = "lblNo9"
        Me.lblNo9.Size = New System.Drawing.Size(20, 16)
        Me.lblNo9.TabIndex = 1763
        Me.lblNo9.Text = "⑨"
        '
        'lblNo8
        '
        Me.lblNo8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo8.JustifyFull = True
        Me.lblNo8.Location = New System.Drawing.Point(247, 308)
        Me.lblNo8.Name = "lblNo8"
        Me.lblNo8.Size = New System.Drawing.Size(20, 16)
        Me.lblNo8.TabIndex = 1762
        Me.lblNo8.Text = "⑧"
        '
        'lblKazeiHyojunFukakachi2
        '
        appearance26.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunFukakachi2.Appearance = appearance26
        Me.lblKazeiHyojunFukakachi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojunFukakachi2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojunFukakachi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKazeiHyojunFukakachi2.Location = New System.Drawing.Point(163, 417)
        Me.lblKazeiHyojunFukakachi2.Name = "lblKazeiHyojunFukakachi2"
        Me.lblKazeiHyojunFukakachi2.Size = New System.Drawing.Size(81, 18)
        Me.lblKazeiHyojunFukakachi2.TabIndex = 1761
        Me.lblKazeiHyojunFukakachi2.Text = "⑥－⑨－⑩"
        '
        'lblKazeiHyojunFukakachi
        '
        appearance27.TextVAlignAsString = "Middle"
        Me.lblKazeiHyojunFukakachi.Appearance = appearance27
        Me.lblKazeiHyojunFukakachi.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKazeiHyojunFukakachi.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKazeiHyojunFukakachi.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKazeiHyojunFukakachi.Location = New System.Drawing.Point(4, 403)
        Me.lblKazeiHyojunFukakachi.Name = "lblKazeiHyojunFukakachi"
        Me.lblKazeiHyojunFukakachi.Size = New System.Drawing.Size(240, 15)
        Me.lblKazeiHyojunFukakachi.TabIndex = 1759
        Me.lblKazeiHyojunFukakachi.Text = "課税標準となる付加価値額"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine20.Location = New System.Drawing.Point(36, 298)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(1, 67)
        Me.JalnorexLine20.TabIndex = 1758
        Me.JalnorexLine20.TabStop = False
        '
        'TransparentNo1Label
        '
        Me.TransparentNo1Label.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TransparentNo1Label.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TransparentNo1Label.IsEllipse = True
        Me.TransparentNo1Label.Location = New System.Drawing.Point(110, 78)
        Me.TransparentNo1Label.Name = "lblNo1_33"
        Me.TransparentNo1Label.Size = New System.Drawing.Size(14, 14)
        Me.TransparentNo1Label.TabIndex = 1757
        Me.TransparentNo1Label.TabStop = False
        Me.TransparentNo1Label.Text = "33"
        Me.TransparentNo1Label.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKoyoAnteiKojo2
        '
        appearance28.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojo2.Appearance = appearance28
        Me.lblKoyoAnteiKojo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojo2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoAnteiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKoyoAnteiKojo2.Location = New System.Drawing.Point(20, 298)
        Me.lblKoyoAnteiKojo2.Name = "lblKoyoAnteiKojo2"
        Me.lblKoyoAnteiKojo2.Size = New System.Drawing.Size(16, 68)
        Me.lblKoyoAnteiKojo2.TabIndex = 1756
        Me.lblKoyoAnteiKojo2.Text = "除額の計算"
        '
        'lblKoyoAnteiKojo1
        '
        appearance29.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojo1.Appearance = appearance29
        Me.lblKoyoAnteiKojo1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoAnteiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKoyoAnteiKojo1.Location = New System.Drawing.Point(4, 298)
        Me.lblKoyoAnteiKojo1.Name = "lblKoyoAnteiKojo1"
        Me.lblKoyoAnteiKojo1.Size = New System.Drawing.Size(16, 68)
        Me.lblKoyoAnteiKojo1.TabIndex = 1755
        Me.lblKoyoAnteiKojo1.Text = "雇用安定控"
        '
        'lblKoyoAnteiKojo5
        '
        appearance30.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojo5.Appearance = appearance30
        Me.lblKoyoAnteiKojo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojo5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoAnteiKojo5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKoyoAnteiKojo5.Location = New System.Drawing.Point(176, 348)
        Me.lblKoyoAnteiKojo5.Name = "lblKoyoAnteiKojo5"
        Me.lblKoyoAnteiKojo5.Size = New System.Drawing.Size(68, 18)
        Me.lblKoyoAnteiKojo5.TabIndex = 1754
        Me.lblKoyoAnteiKojo5.Text = "①－⑧"
        '
        'lblKoyoAnteiKojo4
        '
        appearance31.TextVAlignAsString = "Middle"
        Me.lblKoyoAnteiKojo4.Appearance = appearance31
        Me.lblKoyoAnteiKojo4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoAnteiKojo4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKoyoAnteiKojo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblKoyoAnteiKojo4.Location = New System.Drawing.Point(40, 334)
        Me.lblKoyoAnteiKojo4.Name = "lblKoyoAnteiKojo4"
        Me.lblKoyoAnteiKojo4.Size = New System.Drawing.Size(204, 14)
        Me.lblKoyoAnteiKojo4.TabIndex = 1753
        Me.lblKoyoAnteiKojo4.Text = "雇用安定控除額"
        '
        'lblNo7
        '
        Me.lblNo7.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo7.JustifyFull = True
        Me.lblNo7.Location = New System.Drawing.Point(247, 274)
        Me.lblNo7.Name = "lblNo7"
        Me.lblNo7.Size = New System.Drawing.Size(20, 16)
        Me.lblNo7.TabIndex = 1749
        Me.lblNo7.Text = "⑦"
        '
        'lblUchiHoshukyuyoGaku2
        '
        appearance32.TextVAlignAsString = "Middle"
        Me.lblUchiHoshukyuyoGaku2.Appearance = appearance32
        Me.lblUchiHoshukyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiHoshukyuyoGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiHoshukyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.lblUchiHoshukyuyoGaku2.Location = New System.Drawing.Point(176, 280)
        Me.lblUchiHoshukyuyoGaku2.Name = "lblUchiHoshukyuyoGaku2"
        Me.lblUchiHoshukyuyoGaku2.Size = New System.Drawing.Size(68, 18)
        Me.lblUchiHoshukyuyoGaku2.TabIndex = 1747
        Me.lblUchiHoshukyuyoGaku2.Text = "①／④"
        '
        'lblUchiHoshukyuyoGaku1
        '
        appearance33.TextVAlignAsString = "Middle"
        Me.lblUchiHoshukyuyoGaku1.Appearance = appearance33
        Me.lblUchiHoshukyuyoGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblUchiHoshukyuyoGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblUchiHoshukyuyoGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUchiHoshukyuyoGaku1.Location = New System.Drawing.Point(4, 266)
        Me.lblUchiHoshukyuyoGaku1.Name = "lblUchiHoshukyuyoGaku1"
        Me.lblUchiHoshukyuyoGaku1.Size = New System.Drawing.Size(240, 14)
        Me.lblUchiHoshukyuyoGaku1.TabIndex = 1746
        Me.lblUchiHoshukyuyoGaku1.Text = "収益配分額のうちに報酬給与額の占める割合"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 264)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine18.TabIndex = 1745
        Me.JalnorexLine18.TabStop = False
        '
        'lblNo6
        '
        Me.lblNo6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo6.JustifyFull = True
        Me.lblNo6.Location = New System.Drawing.Point(247, 240)
        Me.lblNo6.Name = "lblNo6"
        Me.lblNo6.Size = New System.Drawing.Size(20, 16)
        Me.lblNo6.TabIndex = 1744
        Me.lblNo6.Text = "⑥"
        '
        'txtFukakachiGaku
        '
        Me.txtFukakachiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukakachiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukakachiGaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFukakachiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukakachiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukakachiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukakachiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukakachiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukakachiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukakachiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukakachiGaku.Location = New System.Drawing.Point(272, 238)
        Me.txtFukakachiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukakachiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukakachiGaku.Name = "txtFukakachiGaku"
        Me.txtFukakachiGaku.ReadOnly = True
        Me.txtFukakachiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukakachiGaku.Size = New System.Drawing.Size(136, 21)
        Me.txtFukakachiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukakachiGaku.TabIndex = 5
        Me.txtFukakachiGaku.TabStop = False
        Me.txtFukakachiGaku.Value = Nothing
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 230)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine15.TabIndex = 1741
        Me.JalnorexLine15.TabStop = False
        '
        'lblNo5
        '
        Me.lblNo5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblNo5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNo5.JustifyFull = True
        Me.lblNo5.Location = New System.Drawing.Point(247, 206)
        Me.lblNo5.Name = "lblNo5"
        Me.lblNo5.Size = New System.Drawing.Size(20, 16)
        Me.lblNo5.TabIndex = 1740
        Me.lblNo5.Text = "⑤"
        '
        'lblFukakachiGaku2
        '
        appearance34.TextVAlignAsString = "Middle"
        Me.lblFukakachiGaku2.Appearance = appearance34
        Me.lblFukakachiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiGaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukakachiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiGaku2.Location = New System.Drawing.Point(176, 246)
        Me.lblFukakachiGaku2.Name = "lblFukakachiGaku2"
        Me.lblFukakachiGaku2.Size = New System.Drawing.Size(68, 18)
        Me.lblFukakachiGaku2.TabIndex = 1737
        Me.lblFukakachiGaku2.Text = "④＋⑤"
        '
        'lblFukakachiGaku1
        '
        appearance35.TextVAlignAsString = "Middle"
        Me.lblFukakachiGaku1.Appearance = appearance35
        Me.lblFukakachiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblFukakachiGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblFukakachiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukakachiGaku1.Location = New System.Drawing.Point(4, 232)
        Me.lblFukakachiGaku1.Name = "lblFukakachiGaku1"
        Me.lblFukakachiGaku1.Size = New System.Drawing.Size(240, 14)
        Me.lblFukakachiGaku1.TabIndex = 1736
        Me.lblFukakachiGaku1.Text = "付加価値額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.V
        Me.JalnorexLine14.Location = New System.Drawing.Point(28, 62)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(1, 134)
        Me.JalnorexLine14.TabIndex = 1735
        Me.JalnorexLine14.TabStop = False
        '
        'lblTannendoSoneki2
        '
        appearance36.TextVAlignAsString = "Middle"
        Me.lblTannendoSoneki2.Appearance = appearance36
        Me.lblTannendoSoneki2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTannendoSoneki2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTannendoSoneki2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTannendoSoneki2.Location = New System.Drawing.Point(4, 212)
        Me.lblTannendoSoneki2.Name = "lblTannendoSoneki2"
        Me.lblTannendoSoneki2.Size = New System.Drawing.Size(240, 18)
        Me.lblTannendoSoneki2.TabIndex = 1734
        Me.lblTannendoSoneki2.Text = "第6号様式　 又は別表5"
        '
        'lblTannendoSoneki1
        '
        appearance37.TextVAlignAsString = "Middle"
        Me.lblTannendoSoneki1.Appearance = appearance37
        Me.lblTannendoSoneki1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTannendoSoneki1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTannendoSoneki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTannendoSoneki1.Location = New System.Drawing.Point(4, 198)
        Me.lblTannendoSoneki1.Name = "lblTannendoSoneki1"
        Me.lblTannendoSoneki1.Size = New System.Drawing.Size(240, 15)
        Me.lblTannendoSoneki1.TabIndex = 1733
        Me.lblTannendoSoneki1.Text = "単年度損益"
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.H
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 196)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(824, 1)
        Me.JalnorexLine12.TabIndex = 1732
        Me.JalnorexLine12.TabStop = False

    End Sub

#End Region

End Class
