Partial Public Class frmHtsB04
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKumiaiSonshitsuGaku2
        '
        Me.txtKumiaiSonshitsuGaku2.Size = New System.Drawing.Size(128, 20)
        Me.txtKumiaiSonshitsuGaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKumiaiSonshitsuGaku2.TabIndex = 20
        Me.txtKumiaiSonshitsuGaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKumiaiSonshitsuGaku2.Value = Nothing
        '
        'txtKumiaiSonshitsuGaku1
        '
        Me.txtKumiaiSonshitsuGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKumiaiSonshitsuGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKumiaiSonshitsuGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKumiaiSonshitsuGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKumiaiSonshitsuGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKumiaiSonshitsuGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKumiaiSonshitsuGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKumiaiSonshitsuGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKumiaiSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKumiaiSonshitsuGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKumiaiSonshitsuGaku1.Location = New System.Drawing.Point(354, 1496)
        Me.txtKumiaiSonshitsuGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKumiaiSonshitsuGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKumiaiSonshitsuGaku1.Name = "txtKumiaiSonshitsuGaku1"
        Me.txtKumiaiSonshitsuGaku1.ReadOnly = True
        Me.txtKumiaiSonshitsuGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKumiaiSonshitsuGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtKumiaiSonshitsuGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKumiaiSonshitsuGaku1.TabIndex = 0
        Me.txtKumiaiSonshitsuGaku1.TabStop = False
        Me.txtKumiaiSonshitsuGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKumiaiSonshitsuGaku1.Value = Nothing
        '
        'txtGaikokuHojinZei1
        '
        Me.txtGaikokuHojinZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaikokuHojinZei1.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtGaikokuHojinZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGaikokuHojinZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGaikokuHojinZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGaikokuHojinZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGaikokuHojinZei1.Location = New System.Drawing.Point(354, 1425)
        Me.txtGaikokuHojinZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinZei1.Name = "txtGaikokuHojinZei1"
        Me.txtGaikokuHojinZei1.ReadOnly = True
        Me.txtGaikokuHojinZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGaikokuHojinZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtGaikokuHojinZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei1.TabIndex = 0
        Me.txtGaikokuHojinZei1.TabStop = False
        Me.txtGaikokuHojinZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtGaikokuHojinZei1.Value = Nothing
        '
        'txtKojoShotokuZei1
        '
        Me.txtKojoShotokuZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuZei1.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKojoShotokuZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoShotokuZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuZei1.Location = New System.Drawing.Point(354, 1395)
        Me.txtKojoShotokuZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuZei1.Name = "txtKojoShotokuZei1"
        Me.txtKojoShotokuZei1.ReadOnly = True
        Me.txtKojoShotokuZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuZei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKojoShotokuZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuZei1.TabIndex = 0
        Me.txtKojoShotokuZei1.TabStop = False
        Me.txtKojoShotokuZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuZei1.Value = Nothing
        '
        'txtKifuFusannyuGaku1
        '
        Me.txtKifuFusannyuGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyuGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKifuFusannyuGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKifuFusannyuGaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKifuFusannyuGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKifuFusannyuGaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKifuFusannyuGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyuGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKifuFusannyuGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKifuFusannyuGaku1.Location = New System.Drawing.Point(354, 1319)
        Me.txtKifuFusannyuGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKifuFusannyuGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKifuFusannyuGaku1.Name = "txtKifuFusannyuGaku1"
        Me.txtKifuFusannyuGaku1.ReadOnly = True
        Me.txtKifuFusannyuGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKifuFusannyuGaku1.Size = New System.Drawing.Size(128, 20)
        Me.txtKifuFusannyuGaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKifuFusannyuGaku1.TabIndex = 0
        Me.txtKifuFusannyuGaku1.TabStop = False
        Me.txtKifuFusannyuGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKifuFusannyuGaku1.Value = Nothing
        '
        'lblGaikokuHojinZeiAsterisk
        '
        Appearance22.TextHAlignAsString = "Center"
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZeiAsterisk.Appearance = Appearance22
        Me.lblGaikokuHojinZeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZeiAsterisk.Location = New System.Drawing.Point(626, 1427)
        Me.lblGaikokuHojinZeiAsterisk.Name = "lblGaikokuHojinZeiAsterisk"
        Me.lblGaikokuHojinZeiAsterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblGaikokuHojinZeiAsterisk.TabIndex = 200
        Me.lblGaikokuHojinZeiAsterisk.Text = "そ の 他"
        '
        'lblKojoShotokuZeiOther
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZeiOther.Appearance = Appearance23
        Me.lblKojoShotokuZeiOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZeiOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZeiOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZeiOther.Location = New System.Drawing.Point(626, 1396)
        Me.lblKojoShotokuZeiOther.Name = "lblKojoShotokuZeiOther"
        Me.lblKojoShotokuZeiOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKojoShotokuZeiOther.TabIndex = 194
        Me.lblKojoShotokuZeiOther.Text = "そ の 他"
        '
        'lblKifuFusannyuGakuOther
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblKifuFusannyuGakuOther.Appearance = Appearance24
        Me.lblKifuFusannyuGakuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKifuFusannyuGakuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKifuFusannyuGakuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKifuFusannyuGakuOther.Location = New System.Drawing.Point(626, 1321)
        Me.lblKifuFusannyuGakuOther.Name = "lblKifuFusannyuGakuOther"
        Me.lblKifuFusannyuGakuOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKifuFusannyuGakuOther.TabIndex = 182
        Me.lblKifuFusannyuGakuOther.Text = "そ の 他"
        '
        'lblKumiaiSonshitsuGaku3
        '
        Appearance25.TextHAlignAsString = "Center"
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku3.Appearance = Appearance25
        Me.lblKumiaiSonshitsuGaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku3.Location = New System.Drawing.Point(328, 1496)
        Me.lblKumiaiSonshitsuGaku3.Name = "lblKumiaiSonshitsuGaku3"
        Me.lblKumiaiSonshitsuGaku3.Size = New System.Drawing.Size(21, 22)
        Me.lblKumiaiSonshitsuGaku3.TabIndex = 204
        Me.lblKumiaiSonshitsuGaku3.Text = "32"
        Me.lblKumiaiSonshitsuGaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblGaikokuHojinZei3
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZei3.Appearance = Appearance26
        Me.lblGaikokuHojinZei3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZei3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZei3.Location = New System.Drawing.Point(328, 1425)
        Me.lblGaikokuHojinZei3.Name = "lblGaikokuHojinZei3"
        Me.lblGaikokuHojinZei3.Size = New System.Drawing.Size(21, 22)
        Me.lblGaikokuHojinZei3.TabIndex = 198
        Me.lblGaikokuHojinZei3.Text = "30"
        Me.lblGaikokuHojinZei3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKojoShotokuZei5
        '
        Appearance27.TextHAlignAsString = "Center"
        Appearance27.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuZei5.Appearance = Appearance27
        Me.lblKojoShotokuZei5.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKojoShotokuZei5.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKojoShotokuZei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuZei5.Location = New System.Drawing.Point(328, 1394)
        Me.lblKojoShotokuZei5.Name = "lblKojoShotokuZei5"
        Me.lblKojoShotokuZei5.Size = New System.Drawing.Size(21, 22)
        Me.lblKojoShotokuZei5.TabIndex = 192
        Me.lblKojoShotokuZei5.Text = "29"
        Me.lblKojoShotokuZei5.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKifuFusannyugaku3
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblKifuFusannyugaku3.Appearance = Appearance28
        Me.lblKifuFusannyugaku3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKifuFusannyugaku3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKifuFusannyugaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKifuFusannyugaku3.Location = New System.Drawing.Point(328, 1319)
        Me.lblKifuFusannyugaku3.Name = "lblKifuFusannyugaku3"
        Me.lblKifuFusannyugaku3.Size = New System.Drawing.Size(21, 22)
        Me.lblKifuFusannyugaku3.TabIndex = 186
        Me.lblKifuFusannyugaku3.Text = "27"
        Me.lblKifuFusannyugaku3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Simple
        Me.JalnorexLine64.Location = New System.Drawing.Point(1, 1520)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine64.TabIndex = 1398
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Simple
        Me.JalnorexLine63.Location = New System.Drawing.Point(0, 1449)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine63.TabIndex = 201
        Me.JalnorexLine63.TabStop = False
        '
        'lblKumiaiSonshitsuGaku1
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKumiaiSonshitsuGaku1.Appearance = Appearance13
        Me.lblKumiaiSonshitsuGaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKumiaiSonshitsuGaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKumiaiSonshitsuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKumiaiSonshitsuGaku1.JustifyFull = True
        Me.lblKumiaiSonshitsuGaku1.Location = New System.Drawing.Point(9, 1493)
        Me.lblKumiaiSonshitsuGaku1.Name = "lblKumiaiSonshitsuGaku1"
        Me.lblKumiaiSonshitsuGaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblKumiaiSonshitsuGaku1.TabIndex = 202
        Me.lblKumiaiSonshitsuGaku1.Text = "組合等損失額の損金不算入額又は"
        '
        'lblGaikokuHojinZei1
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblGaikokuHojinZei1.Appearance = Appearance12
        Me.lblGaikokuHojinZei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblGaikokuHojinZei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblGaikokuHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGaikokuHojinZei1.JustifyFull = True
        Me.lblGaikokuHojinZei1.Location = New System.Drawing.Point(8, 1428)
        Me.lblGaikokuHojinZei1.Name = "lblGaikokuHojinZei1"
        Me.lblGaikokuHojinZei1.Size = New System.Drawing.Size(316, 14)
        Me.lblGaikokuHojinZei1.TabIndex = 196
        Me.lblGaikokuHojinZei1.Text = "税額控除の対象となる外国法人税の額"
        '
        'lblKariKeiAsterisk
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKariKeiAsterisk.Appearance = Appearance16
        Me.lblKariKeiAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKeiAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKeiAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKeiAsterisk.Location = New System.Drawing.Point(627, 1163)
        Me.lblKariKeiAsterisk.Name = "lblKariKeiAsterisk"
        Me.lblKariKeiAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblKariKeiAsterisk.TabIndex = 176
        Me.lblKariKeiAsterisk.Text = "外 ※"
        '
        'txtKariKei31
        '
        Me.txtKariKei31.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei31.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKariKei31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei31.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei31.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei31.Location = New System.Drawing.Point(697, 1162)
        Me.txtKariKei31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei31.Name = "txtKariKei31"
        Me.txtKariKei31.ReadOnly = True
        Me.txtKariKei31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei31.Size = New System.Drawing.Size(116, 20)
        Me.txtKariKei31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei31.TabIndex = 0
        Me.txtKariKei31.TabStop = False
        Me.txtKariKei31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKariKei31.Value = Nothing
        '
        'txtKariKei32
        '
        Me.txtKariKei32.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei32.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKariKei32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei32.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei32.Location = New System.Drawing.Point(697, 1184)
        Me.txtKariKei32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei32.Name = "txtKariKei32"
        Me.txtKariKei32.ReadOnly = True
        Me.txtKariKei32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei32.Size = New System.Drawing.Size(116, 20)
        Me.txtKariKei32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei32.TabIndex = 0
        Me.txtKariKei32.TabStop = False
        Me.txtKariKei32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKariKei32.Value = Nothing
        '
        'txtKariKei2
        '
        Me.txtKariKei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei2.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKariKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei2.Location = New System.Drawing.Point(490, 1173)
        Me.txtKariKei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei2.Name = "txtKariKei2"
        Me.txtKariKei2.ReadOnly = True
        Me.txtKariKei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei2.Size = New System.Drawing.Size(128, 20)
        Me.txtKariKei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei2.TabIndex = 0
        Me.txtKariKei2.TabStop = False
        Me.txtKariKei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKariKei2.Value = Nothing
        '
        'txtKariKei1
        '
        Me.txtKariKei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariKei1.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtKariKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariKei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariKei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariKei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariKei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariKei1.Location = New System.Drawing.Point(354, 1173)
        Me.txtKariKei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariKei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariKei1.Name = "txtKariKei1"
        Me.txtKariKei1.ReadOnly = True
        Me.txtKariKei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKariKei1.Size = New System.Drawing.Size(128, 20)
        Me.txtKariKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariKei1.TabIndex = 0
        Me.txtKariKei1.TabStop = False
        Me.txtKariKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKariKei1.Value = Nothing
        '
        'lblKariKei2
        '
        Appearance19.TextHAlignAsString = "Center"
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKariKei2.Appearance = Appearance19
        Me.lblKariKei2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKei2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKei2.Location = New System.Drawing.Point(328, 1162)
        Me.lblKariKei2.Name = "lblKariKei2"
        Me.lblKariKei2.Size = New System.Drawing.Size(21, 42)
        Me.lblKariKei2.TabIndex = 175
        Me.lblKariKei2.Text = "23"
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Simple
        Me.JalnorexLine62.Location = New System.Drawing.Point(0, 1206)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine62.TabIndex = 177
        Me.JalnorexLine62.TabStop = False
        '
        'lblKariKei1
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKariKei1.Appearance = Appearance20
        Me.lblKariKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariKei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariKei1.Location = New System.Drawing.Point(8, 1164)
        Me.lblKariKei1.Name = "lblKariKei1"
        Me.lblKariKei1.Size = New System.Drawing.Size(316, 38)
        Me.lblKariKei1.TabIndex = 174
        Me.lblKariKei1.Text = "仮" & New String(ChrW(&H3000), 13) & "計"
        '
        'txtGensanKurimodoshiKanpuKin3
        '
        Me.txtGensanKurimodoshiKanpuKin3.BackColor = System.Drawing.Color.White
        Me.txtGensanKurimodoshiKanpuKin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGensanKurimodoshiKanpuKin3.ClearAction = GrapeCity.Win.Input.ClearAction.Cell
        Me.txtGensanKurimodoshiKanpuKin3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGensanKurimodoshiKanpuKin3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtGensanKurimodoshiKanpuKin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanKurimodoshiKanpuKin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGensanKurimodoshiKanpuKin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGensanKurimodoshiKanpuKin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGensanKurimodoshiKanpuKin3.Location = New System.Drawing.Point(697, 813)
        Me.txtGensanKurimodoshiKanpuKin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        End Sub
End Class
