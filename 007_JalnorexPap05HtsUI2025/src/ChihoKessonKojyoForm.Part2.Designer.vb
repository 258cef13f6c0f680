Partial Class frmHtsC06x09
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    ' InitializeComponent calls this part after the first settings of cboShotokuKojoGendoGaku; it finishes that
    ' block, sets up the fields of the panel that no other part sets (laid out on this page's grid: the
    ' 当期分 block of rows 638-830 and the table of rows 866-1059), and starts txtShotokuKojoGendoGaku's block,
    ' which InitializeComponentPart3 goes on with.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.cboShotokuKojoGendoGaku.Name = "cboShotokuKojoGendoGaku"
        Me.cboShotokuKojoGendoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.cboShotokuKojoGendoGaku.Size = New System.Drawing.Size(46, 20)
        Me.cboShotokuKojoGendoGaku.TabIndex = 1
        Me.cboShotokuKojoGendoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.cboShotokuKojoGendoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        ' lblFromTo10 (set up in InitializeComponentPart8) belongs to the panel like the other row-10 fields;
        ' added after lblBack, it stays behind the background and does not cover the row-10 check boxes.
        Me.pnlChihoKessonKojyo.Controls.Add(Me.lblFromTo10)
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine28.Location = New System.Drawing.Point(55, 734)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(766, 1)
        Me.JalnorexLine28.TabIndex = 1957
        Me.JalnorexLine28.TabStop = False
        '
        'lblSaigaiStopDate2
        '
        Appearance1.TextVAlignAsString = "Top"
        Me.lblSaigaiStopDate2.Appearance = Appearance1
        Me.lblSaigaiStopDate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiStopDate2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiStopDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiStopDate2.JustifyFull = True
        Me.lblSaigaiStopDate2.JustifyPaddingLeft = 10
        Me.lblSaigaiStopDate2.JustifyPaddingRight = 10
        Me.lblSaigaiStopDate2.Location = New System.Drawing.Point(413, 891)
        Me.lblSaigaiStopDate2.Name = "lblSaigaiStopDate2"
        Me.lblSaigaiStopDate2.Size = New System.Drawing.Size(200, 23)
        Me.lblSaigaiStopDate2.TabIndex = 1958
        Me.lblSaigaiStopDate2.Text = "得ない事情のやんだ日"
        Me.lblSaigaiStopDate2.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 830)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine27.TabIndex = 1959
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine10.Location = New System.Drawing.Point(55, 686)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 96)
        Me.JalnorexLine10.TabIndex = 1960
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(821, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1061)
        Me.JalnorexLine3.TabIndex = 1961
        Me.JalnorexLine3.TabStop = False
        '
        'txtYokukiKurikoshiSoTotal
        '
        Me.txtYokukiKurikoshiSoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiSoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtYokukiKurikoshiSoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtYokukiKurikoshiSoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtYokukiKurikoshiSoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiSoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtYokukiKurikoshiSoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiSoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiSoTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiSoTotal.Location = New System.Drawing.Point(669, 796)
        Me.txtYokukiKurikoshiSoTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiSoTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiSoTotal.Name = "txtYokukiKurikoshiSoTotal"
        Me.txtYokukiKurikoshiSoTotal.ReadOnly = True
        Me.txtYokukiKurikoshiSoTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtYokukiKurikoshiSoTotal.Size = New System.Drawing.Size(132, 20)
        Me.txtYokukiKurikoshiSoTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSoTotal.TabIndex = 0
        Me.txtYokukiKurikoshiSoTotal.TabStop = False
        Me.txtYokukiKurikoshiSoTotal.Value = Nothing
        '
        'txtSaigaiKuriKingakuToki
        '
        Me.txtSaigaiKuriKingakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKuriKingakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiKuriKingakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSaigaiKuriKingakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiKuriKingakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiKuriKingakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaigaiKuriKingakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSaigaiKuriKingakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKuriKingakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiKuriKingakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSaigaiKuriKingakuToki.Location = New System.Drawing.Point(669, 748)
        Me.txtSaigaiKuriKingakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiKuriKingakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiKuriKingakuToki.Name = "txtSaigaiKuriKingakuToki"
        Me.txtSaigaiKuriKingakuToki.ReadOnly = True
        Me.txtSaigaiKuriKingakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSaigaiKuriKingakuToki.Size = New System.Drawing.Size(132, 20)
        Me.txtSaigaiKuriKingakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKuriKingakuToki.TabIndex = 0
        Me.txtSaigaiKuriKingakuToki.TabStop = False
        Me.txtSaigaiKuriKingakuToki.Value = Nothing
        '
        'txtAoiroKessonKingakuToki
        '
        Me.txtAoiroKessonKingakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtAoiroKessonKingakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtAoiroKessonKingakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtAoiroKessonKingakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtAoiroKessonKingakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtAoiroKessonKingakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtAoiroKessonKingakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtAoiroKessonKingakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtAoiroKessonKingakuToki.Location = New System.Drawing.Point(317, 700)
        Me.txtAoiroKessonKingakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtAoiroKessonKingakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtAoiroKessonKingakuToki.Name = "txtAoiroKessonKingakuToki"
        Me.txtAoiroKessonKingakuToki.ReadOnly = True
        Me.txtAoiroKessonKingakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtAoiroKessonKingakuToki.Size = New System.Drawing.Size(132, 21)
        Me.txtAoiroKessonKingakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtAoiroKessonKingakuToki.TabIndex = 72
        Me.txtAoiroKessonKingakuToki.Value = Nothing
        '
        'txtSaigaiKessonKingakuToki
        '
        Me.txtSaigaiKessonKingakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSaigaiKessonKingakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiKessonKingakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtSaigaiKessonKingakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtSaigaiKessonKingakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaigaiKessonKingakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.txtSaigaiKessonKingakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSaigaiKessonKingakuToki.Location = New System.Drawing.Point(317, 748)
        Me.txtSaigaiKessonKingakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSaigaiKessonKingakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSaigaiKessonKingakuToki.Name = "txtSaigaiKessonKingakuToki"
        Me.txtSaigaiKessonKingakuToki.ReadOnly = True
        Me.txtSaigaiKessonKingakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.EnterNextControl, GrapeCity.Win.Input.KeyActions.EnterPreviousControl})
        Me.txtSaigaiKessonKingakuToki.Size = New System.Drawing.Size(132, 21)
        Me.txtSaigaiKessonKingakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiKessonKingakuToki.TabIndex = 73
        Me.txtSaigaiKessonKingakuToki.Value = Nothing
        '
        'lblAoiro
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblAoiro.Appearance = Appearance2
        Me.lblAoiro.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblAoiro.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblAoiro.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAoiro.JustifyFull = True
        Me.lblAoiro.JustifyPaddingLeft = 30
        Me.lblAoiro.JustifyPaddingRight = 30
        Me.lblAoiro.Location = New System.Drawing.Point(56, 687)
        Me.lblAoiro.Name = "lblAoiro"
        Me.lblAoiro.Size = New System.Drawing.Size(239, 47)
        Me.lblAoiro.TabIndex = 1962
        Me.lblAoiro.Text = "青色欠損金額"
        Me.lblAoiro.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigai
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSaigai.Appearance = Appearance3
        Me.lblSaigai.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigai.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigai.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigai.JustifyFull = True
        Me.lblSaigai.JustifyPaddingLeft = 30
        Me.lblSaigai.JustifyPaddingRight = 30
        Me.lblSaigai.Location = New System.Drawing.Point(56, 735)
        Me.lblSaigai.Name = "lblSaigai"
        Me.lblSaigai.Size = New System.Drawing.Size(239, 47)
        Me.lblSaigai.TabIndex = 1963
        Me.lblSaigai.Text = "災害損失欠損金額"
        Me.lblSaigai.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblDojo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblDojo.Appearance = Appearance4
        Me.lblDojo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblDojo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblDojo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDojo.Location = New System.Drawing.Point(28, 687)
        Me.lblDojo.Name = "lblDojo"
        Me.lblDojo.Size = New System.Drawing.Size(27, 95)
        Me.lblDojo.TabIndex = 1964
        Me.lblDojo.Text = "同上のうち"
        Me.lblDojo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Small
        Me.JalnorexLine26.Location = New System.Drawing.Point(413, 1011)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(408, 48)
        Me.JalnorexLine26.TabIndex = 1965
        Me.JalnorexLine26.TabStop = False
        '
        'lblToki
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblToki.Appearance = Appearance5
        Me.lblToki.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblToki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToki.Location = New System.Drawing.Point(2, 639)
        Me.lblToki.Name = "lblToki"
        Me.lblToki.Size = New System.Drawing.Size(25, 143)
        Me.lblToki.TabIndex = 1966
        Me.lblToki.Text = "当 期 分"
        Me.lblToki.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Small
        Me.JalnorexLine25.Location = New System.Drawing.Point(472, 783)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine25.TabIndex = 1967
        Me.JalnorexLine25.TabStop = False
        '
        'lblSoTotal
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblSoTotal.Appearance = Appearance6
        Me.lblSoTotal.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSoTotal.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoTotal.Location = New System.Drawing.Point(2, 783)
        Me.lblSoTotal.Name = "lblSoTotal"
        Me.lblSoTotal.Size = New System.Drawing.Size(293, 47)
        Me.lblSoTotal.TabIndex = 1968
        Me.lblSoTotal.Text = "合計"
        Me.lblSoTotal.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(0, 782)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine24.TabIndex = 1969
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Small
        Me.JalnorexLine22.Location = New System.Drawing.Point(472, 735)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine22.TabIndex = 1970
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Small
        Me.JalnorexLine21.Location = New System.Drawing.Point(472, 687)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine21.TabIndex = 1971
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Small
        Me.JalnorexLine19.Location = New System.Drawing.Point(472, 639)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine19.TabIndex = 1972
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(27, 638)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 144)
        Me.JalnorexLine7.TabIndex = 1973
        Me.JalnorexLine7.TabStop = False
        '
        'txtSaigaiShuruiName
        '
        Me.txtSaigaiShuruiName.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiShuruiName.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiShuruiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSaigaiShuruiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSaigaiShuruiName.Location = New System.Drawing.Point(213, 872)
        Me.txtSaigaiShuruiName.MaxLength = 16
        Me.txtSaigaiShuruiName.Name = "txtSaigaiShuruiName"
        Me.txtSaigaiShuruiName.ReadOnly = True
        Me.txtSaigaiShuruiName.Size = New System.Drawing.Size(188, 36)
        Me.txtSaigaiShuruiName.TabIndex = 0
        Me.txtSaigaiShuruiName.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.LineWidth = 2
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 1059)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine41.TabIndex = 1974
        Me.JalnorexLine41.TabStop = False
        '
        'lblSaigaiSonshitsuGakuKeisan
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSaigaiSonshitsuGakuKeisan.Appearance = Appearance7
        Me.lblSaigaiSonshitsuGakuKeisan.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiSonshitsuGakuKeisan.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblSaigaiSonshitsuGakuKeisan.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiSonshitsuGakuKeisan.Location = New System.Drawing.Point(2, 831)
        Me.lblSaigaiSonshitsuGakuKeisan.Name = "lblSaigaiSonshitsuGakuKeisan"
        Me.lblSaigaiSonshitsuGakuKeisan.Size = New System.Drawing.Size(819, 35)
        Me.lblSaigaiSonshitsuGakuKeisan.TabIndex = 1975
        Me.lblSaigaiSonshitsuGakuKeisan.Text = "災害により生じた損失の額がある場合の繰越控除の対象となる欠損金額等の計算"
        Me.lblSaigaiSonshitsuGakuKeisan.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSashihikiSaigaiSonshitsuGakuNo
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Appearance = Appearance8
        Me.lblSashihikiSaigaiSonshitsuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSaigaiSonshitsuGakuNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Location = New System.Drawing.Point(585, 915)
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Name = "lblSashihikiSaigaiSonshitsuGakuNo"
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Size = New System.Drawing.Size(28, 47)
        Me.lblSashihikiSaigaiSonshitsuGakuNo.TabIndex = 1976
        Me.lblSashihikiSaigaiSonshitsuGakuNo.Text = "⑨"
        Me.lblSashihikiSaigaiSonshitsuGakuNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigaiStopDate
        '
        Appearance9.TextVAlignAsString = "Bottom"
        Me.lblSaigaiStopDate.Appearance = Appearance9
        Me.lblSaigaiStopDate.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiStopDate.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiStopDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiStopDate.JustifyFull = True
        Me.lblSaigaiStopDate.JustifyPaddingLeft = 10
        Me.lblSaigaiStopDate.JustifyPaddingRight = 10
        Me.lblSaigaiStopDate.Location = New System.Drawing.Point(413, 867)
        Me.lblSaigaiStopDate.Name = "lblSaigaiStopDate"
        Me.lblSaigaiStopDate.Size = New System.Drawing.Size(200, 23)
        Me.lblSaigaiStopDate.TabIndex = 1977
        Me.lblSaigaiStopDate.Text = "災害のやんだ日又はやむを"
        Me.lblSaigaiStopDate.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKessonNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTokiKessonNo.Appearance = Appearance10
        Me.lblTokiKessonNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKessonNo.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokiKessonNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKessonNo.Location = New System.Drawing.Point(174, 915)
        Me.lblTokiKessonNo.Name = "lblTokiKessonNo"
        Me.lblTokiKessonNo.Size = New System.Drawing.Size(28, 47)
        Me.lblTokiKessonNo.TabIndex = 1978
        Me.lblTokiKessonNo.Text = "⑥"
        Me.lblTokiKessonNo.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblTokiKesson
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTokiKesson.Appearance = Appearance11
        Me.lblTokiKesson.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblTokiKesson.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblTokiKesson.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKesson.JustifyFull = True
        Me.lblTokiKesson.JustifyPaddingLeft = 10
        Me.lblTokiKesson.JustifyPaddingRight = 40
        Me.lblTokiKesson.Location = New System.Drawing.Point(2, 915)
        Me.lblTokiKesson.Name = "lblTokiKesson"
        Me.lblTokiKesson.Size = New System.Drawing.Size(200, 47)
        Me.lblTokiKesson.TabIndex = 1979
        Me.lblTokiKesson.Text = "当期の欠損金額"
        Me.lblTokiKesson.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblSaigaiShurui
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSaigaiShurui.Appearance = Appearance12
        Me.lblSaigaiShurui.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSaigaiShurui.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.Solid
        Me.lblSaigaiShurui.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShurui.JustifyFull = True
        Me.lblSaigaiShurui.JustifyPaddingLeft = 10
        Me.lblSaigaiShurui.JustifyPaddingRight = 10
        Me.lblSaigaiShurui.Location = New System.Drawing.Point(2, 867)
        Me.lblSaigaiShurui.Name = "lblSaigaiShurui"
        Me.lblSaigaiShurui.Size = New System.Drawing.Size(200, 47)
        Me.lblSaigaiShurui.TabIndex = 1980
        Me.lblSaigaiShurui.Text = "災害の種類"
        Me.lblSaigaiShurui.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagonalUpperLeft
        Me.JalnorexLine18.Location = New System.Drawing.Point(646, 111)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(175, 47)
        Me.JalnorexLine18.TabIndex = 1981
        Me.JalnorexLine18.TabStop = False
        '
        'lblKojoMaeShotokuKingaku5
        '
        Me.lblKojoMaeShotokuKingaku5.BackColor = System.Drawing.Color.Transparent
        Me.lblKojoMaeShotokuKingaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoMaeShotokuKingaku5.IsEllipse = True
        Me.lblKojoMaeShotokuKingaku5.Location = New System.Drawing.Point(26, 39)
        Me.lblKojoMaeShotokuKingaku5.Name = "lblKojoMaeShotokuKingaku5"
        Me.lblKojoMaeShotokuKingaku5.Size = New System.Drawing.Size(13, 13)
        Me.lblKojoMaeShotokuKingaku5.TabIndex = 1982
        Me.lblKojoMaeShotokuKingaku5.TabStop = False
        Me.lblKojoMaeShotokuKingaku5.Text = "12"
        Me.lblKojoMaeShotokuKingaku5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKojoMaeShotokuKingaku3
        '
        Me.lblKojoMaeShotokuKingaku3.BackColor = System.Drawing.Color.Transparent
        Me.lblKojoMaeShotokuKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoMaeShotokuKingaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblKojoMaeShotokuKingaku3.IsEllipse = True
        Me.lblKojoMaeShotokuKingaku3.Location = New System.Drawing.Point(82, 23)
        Me.lblKojoMaeShotokuKingaku3.Name = "lblKojoMaeShotokuKingaku3"
        Me.lblKojoMaeShotokuKingaku3.Size = New System.Drawing.Size(13, 13)
        Me.lblKojoMaeShotokuKingaku3.TabIndex = 1983
        Me.lblKojoMaeShotokuKingaku3.TabStop = False
        Me.lblKojoMaeShotokuKingaku3.Text = "68"
        Me.lblKojoMaeShotokuKingaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkKessonKingaku01
        '
        Me.chkKessonKingaku01.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku01.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.chkKessonKingaku01.Location = New System.Drawing.Point(152, 118)
        Me.chkKessonKingaku01.Name = "chkKessonKingaku01"
        Me.chkKessonKingaku01.Size = New System.Drawing.Size(145, 16)
        Me.chkKessonKingaku01.TabIndex = 5
        Me.chkKessonKingaku01.Text = "欠損金額等"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.JalnorexLine1.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine1.TabIndex = 1984
        Me.JalnorexLine1.TabStop = False
        '
        'lblYen5
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblYen5.Appearance = Appearance13
        Me.lblYen5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen5.Location = New System.Drawing.Point(805, 2)
        Me.lblYen5.Name = "lblYen5"
        Me.lblYen5.Size = New System.Drawing.Size(14, 16)
        Me.lblYen5.TabIndex = 1985
        Me.lblYen5.Text = "円"
        '
        'txtShotokuKojoGendoGaku
        '
        Me.txtShotokuKojoGendoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGendoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKojoGendoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuKojoGendoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShotokuKojoGendoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShotokuKojoGendoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShotokuKojoGendoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKojoGendoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.RightAttached, False, GrapeCity.Win.Input.Visibility.Hide, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKojoGendoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKojoGendoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShotokuKojoGendoGaku.Location = New System.Drawing.Point(669, 19)
        Me.txtShotokuKojoGendoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
