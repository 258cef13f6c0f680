Partial Class frmHtsB04Kani
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblForeignShotokuZeiSogaku1
        '
        Me.lblForeignShotokuZeiSogaku1.Location = New System.Drawing.Point(7, 1408)
        Me.lblForeignShotokuZeiSogaku1.Name = "lblForeignShotokuZeiSogaku1"
        Me.lblForeignShotokuZeiSogaku1.Size = New System.Drawing.Size(316, 12)
        Me.lblForeignShotokuZeiSogaku1.TabIndex = 1652
        Me.lblForeignShotokuZeiSogaku1.Text = "分配時調整外国税相当額及び外国関係会社等に"
        '
        'lblForeignShotokuZeiSogaku4
        '
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiSogaku4.Appearance = appearance111
        Me.lblForeignShotokuZeiSogaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuZeiSogaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuZeiSogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiSogaku4.Location = New System.Drawing.Point(329, 1410)
        Me.lblForeignShotokuZeiSogaku4.Name = "lblForeignShotokuZeiSogaku4"
        Me.lblForeignShotokuZeiSogaku4.Size = New System.Drawing.Size(20, 22)
        Me.lblForeignShotokuZeiSogaku4.TabIndex = 1651
        Me.lblForeignShotokuZeiSogaku4.Text = "31"
        '
        'JalnorexLine42
        '
        Me.JalnorexLine42.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine42.Location = New System.Drawing.Point(2, 1397)
        Me.JalnorexLine42.Name = "JalnorexLine42"
        Me.JalnorexLine42.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine42.TabIndex = 1650
        Me.JalnorexLine42.TabStop = False
        '
        'txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku
        '
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Location = New System.Drawing.Point(697, 1530)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Name = "txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku"
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.ReadOnly = True
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.TabIndex = 20
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Value = Nothing
        '
        'txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku
        '
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Location = New System.Drawing.Point(355, 1531)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Name = "txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku"
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.ReadOnly = True
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TabIndex = 19
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TabStop = False
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizonal
        Me.JalnorexLine21.Location = New System.Drawing.Point(0, 1555)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine21.TabIndex = 1642
        Me.JalnorexLine21.TabStop = False
        '
        'txtGaikokuHojinZei3
        '
        Me.txtGaikokuHojinZei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtGaikokuHojinZei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaikokuHojinZei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtGaikokuHojinZei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGaikokuHojinZei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGaikokuHojinZei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinZei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinZei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinZei3.Location = New System.Drawing.Point(697, 1369)
        Me.txtGaikokuHojinZei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinZei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinZei3.Name = "txtGaikokuHojinZei3"
        Me.txtGaikokuHojinZei3.ReadOnly = True
        Me.txtGaikokuHojinZei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtGaikokuHojinZei3.Size = New System.Drawing.Size(116, 20)
        Me.txtGaikokuHojinZei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei3.TabIndex = 17
        Me.txtGaikokuHojinZei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaikokuHojinZei3.Value = Nothing
        '
        'lblKasanHojinZei1_1
        '
        appearance1.TextVAlignAsString = "Middle"
        Me.lblKasanHojinZei1_1.Appearance = appearance1
        Me.lblKasanHojinZei1_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanHojinZei1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanHojinZei1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanHojinZei1_1.JustifyFull = True
        Me.lblKasanHojinZei1_1.Location = New System.Drawing.Point(36, 58)
        Me.lblKasanHojinZei1_1.Name = "lblKasanHojinZei1_1"
        Me.lblKasanHojinZei1_1.Size = New System.Drawing.Size(288, 24)
        Me.lblKasanHojinZei1_1.TabIndex = 1641
        Me.lblKasanHojinZei1_1.Text = "損金経理をした法人税及び地方法人税（附帯税を除く。）"
        '
        'txtKanrenshaShiharaiRishiSonkinFusannyu3
        '
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.BackColor = System.Drawing.Color.White
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Location = New System.Drawing.Point(697, 1183)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Name = "txtKanrenshaShiharaiRishiSonkinFusannyu3"
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Size = New System.Drawing.Size(116, 20)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.TabIndex = 14
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu3.Value = Nothing
        '
        'txtKanrenshaShiharaiRishiSonkinFusannyu1
        '
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Location = New System.Drawing.Point(355, 1182)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Name = "txtKanrenshaShiharaiRishiSonkinFusannyu1"
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.ReadOnly = True
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Size = New System.Drawing.Size(128, 20)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TabIndex = 0
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TabStop = False
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKanrenshaShiharaiRishiSonkinFusannyu1.Value = Nothing
        '
        'lblKanrenshaShiharaiRishiSonkinFusannyuOther
        '
        appearance105.TextHAlignAsString = "Center"
        appearance105.TextVAlignAsString = "Middle"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Appearance = appearance105
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Location = New System.Drawing.Point(623, 1185)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Name = "lblKanrenshaShiharaiRishiSonkinFusannyuOther"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Size = New System.Drawing.Size(68, 18)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.TabIndex = 1640
        Me.lblKanrenshaShiharaiRishiSonkinFusannyuOther.Text = "そ の 他"
        '
        'lblKanrenshaShiharaiRishiSonkinFusannyu3
        '
        appearance3.TextHAlignAsString = "Center"
        appearance3.TextVAlignAsString = "Middle"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Appearance = appearance3
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Location = New System.Drawing.Point(327, 1181)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Name = "lblKanrenshaShiharaiRishiSonkinFusannyu3"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Size = New System.Drawing.Size(21, 22)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.TabIndex = 1638
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.Text = "24"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblKanrenshaShiharaiRishiSonkinFusannyu1
        '
        appearance12.TextVAlignAsString = "Middle"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Appearance = appearance12
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.JustifyFull = True
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Location = New System.Drawing.Point(10, 1184)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Name = "lblKanrenshaShiharaiRishiSonkinFusannyu1"
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Size = New System.Drawing.Size(316, 14)
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.TabIndex = 1636
        Me.lblKanrenshaShiharaiRishiSonkinFusannyu1.Text = "対象純支払利子等の損金不算入額"
        '
        'txtChokaRishiSonkinSannyu3
        '
        Me.txtChokaRishiSonkinSannyu3.BackColor = System.Drawing.Color.White
        Me.txtChokaRishiSonkinSannyu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChokaRishiSonkinSannyu3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChokaRishiSonkinSannyu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChokaRishiSonkinSannyu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChokaRishiSonkinSannyu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaRishiSonkinSannyu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChokaRishiSonkinSannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChokaRishiSonkinSannyu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaRishiSonkinSannyu3.Location = New System.Drawing.Point(711, 1212)
        Me.txtChokaRishiSonkinSannyu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChokaRishiSonkinSannyu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChokaRishiSonkinSannyu3.Name = "txtChokaRishiSonkinSannyu3"
        Me.txtChokaRishiSonkinSannyu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChokaRishiSonkinSannyu3.Size = New System.Drawing.Size(102, 20)
        Me.txtChokaRishiSonkinSannyu3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChokaRishiSonkinSannyu3.TabIndex = 15
        Me.txtChokaRishiSonkinSannyu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChokaRishiSonkinSannyu3.Value = Nothing
        '
        'lblChokaRishiSonkinSannyuMinus2
        '
        Me.lblChokaRishiSonkinSannyuMinus2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaRishiSonkinSannyuMinus2.Location = New System.Drawing.Point(696, 1217)
        Me.lblChokaRishiSonkinSannyuMinus2.Name = "lblChokaRishiSonkinSannyuMinus2"
        Me.lblChokaRishiSonkinSannyuMinus2.Size = New System.Drawing.Size(14, 12)
        Me.lblChokaRishiSonkinSannyuMinus2.TabIndex = 1633
        Me.lblChokaRishiSonkinSannyuMinus2.Text = "△"
        '
        'txtChokaRishiSonkinSannyu1
        '
        Me.txtChokaRishiSonkinSannyu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChokaRishiSonkinSannyu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChokaRishiSonkinSannyu1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtChokaRishiSonkinSannyu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChokaRishiSonkinSannyu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChokaRishiSonkinSannyu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChokaRishiSonkinSannyu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChokaRishiSonkinSannyu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChokaRishiSonkinSannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChokaRishiSonkinSannyu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChokaRishiSonkinSannyu1.Location = New System.Drawing.Point(367, 1213)
        Me.txtChokaRishiSonkinSannyu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChokaRishiSonkinSannyu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChokaRishiSonkinSannyu1.Name = "txtChokaRishiSonkinSannyu1"
        Me.txtChokaRishiSonkinSannyu1.ReadOnly = True
        Me.txtChokaRishiSonkinSannyu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtChokaRishiSonkinSannyu1.Size = New System.Drawing.Size(116, 20)
        Me.txtChokaRishiSonkinSannyu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChokaRishiSonkinSannyu1.TabIndex = 0
        Me.txtChokaRishiSonkinSannyu1.TabStop = False
        Me.txtChokaRishiSonkinSannyu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChokaRishiSonkinSannyu1.Value = Nothing
        '
        'lblChokaRishiSonkinSannyuMinus1
        '
        Me.lblChokaRishiSonkinSannyuMinus1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaRishiSonkinSannyuMinus1.Location = New System.Drawing.Point(352, 1217)
        Me.lblChokaRishiSonkinSannyuMinus1.Name = "lblChokaRishiSonkinSannyuMinus1"
        Me.lblChokaRishiSonkinSannyuMinus1.Size = New System.Drawing.Size(14, 12)
        Me.lblChokaRishiSonkinSannyuMinus1.TabIndex = 1632
        Me.lblChokaRishiSonkinSannyuMinus1.Text = "△"
        '
        'lblChokaRishiSonkinSannyuAsterisk
        '
        appearance2.TextHAlignAsString = "Center"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblChokaRishiSonkinSannyuAsterisk.Appearance = appearance2
        Me.lblChokaRishiSonkinSannyuAsterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChokaRishiSonkinSannyuAsterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChokaRishiSonkinSannyuAsterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaRishiSonkinSannyuAsterisk.Location = New System.Drawing.Point(625, 1214)
        Me.lblChokaRishiSonkinSannyuAsterisk.Name = "lblChokaRishiSonkinSannyuAsterisk"
        Me.lblChokaRishiSonkinSannyuAsterisk.Size = New System.Drawing.Size(64, 18)
        Me.lblChokaRishiSonkinSannyuAsterisk.TabIndex = 1631
        Me.lblChokaRishiSonkinSannyuAsterisk.Text = "※"
        '
        'lblChokaRishiSonkinSannyu3
        '
        appearance6.TextHAlignAsString = "Center"
        appearance6.TextVAlignAsString = "Middle"
        Me.lblChokaRishiSonkinSannyu3.Appearance = appearance6
        Me.lblChokaRishiSonkinSannyu3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChokaRishiSonkinSannyu3.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChokaRishiSonkinSannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaRishiSonkinSannyu3.Location = New System.Drawing.Point(327, 1212)
        Me.lblChokaRishiSonkinSannyu3.Name = "lblChokaRishiSonkinSannyu3"
        Me.lblChokaRishiSonkinSannyu3.Size = New System.Drawing.Size(21, 22)
        Me.lblChokaRishiSonkinSannyu3.TabIndex = 1629
        Me.lblChokaRishiSonkinSannyu3.Text = "25"
        Me.lblChokaRishiSonkinSannyu3.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblChokaRishiSonkinSannyu1
        '
        appearance9.TextVAlignAsString = "Middle"
        Me.lblChokaRishiSonkinSannyu1.Appearance = appearance9
        Me.lblChokaRishiSonkinSannyu1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChokaRishiSonkinSannyu1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblChokaRishiSonkinSannyu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChokaRishiSonkinSannyu1.JustifyFull = True
        Me.lblChokaRishiSonkinSannyu1.Location = New System.Drawing.Point(10, 1216)
        Me.lblChokaRishiSonkinSannyu1.Name = "lblChokaRishiSonkinSannyu1"
        Me.lblChokaRishiSonkinSannyu1.Size = New System.Drawing.Size(316, 14)
        Me.lblChokaRishiSonkinSannyu1.TabIndex = 1627
        Me.lblChokaRishiSonkinSannyu1.Text = "超過利子額の損金算入額"
        '
        'lblKariTotal21
        '
        appearance22.TextHAlignAsString = "Center"
        appearance22.TextVAlignAsString = "Middle"
        Me.lblKariTotal21.Appearance = appearance22
        Me.lblKariTotal21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariTotal21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariTotal21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariTotal21.Location = New System.Drawing.Point(10, 1242)
        Me.lblKariTotal21.Name = "lblKariTotal21"
        Me.lblKariTotal21.Size = New System.Drawing.Size(316, 38)
        Me.lblKariTotal21.TabIndex = 1624
        Me.lblKariTotal21.Text = "仮　　　　　 　　　　　計" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtKariTotal232
        '
        Me.txtKariTotal232.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal232.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal232.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKariTotal232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal232.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal232.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal232.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal232.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal232.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal232.Location = New System.Drawing.Point(697, 1263)
        Me.txtKariTotal232.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal232.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal232.Name = "txtKariTotal232"
        Me.txtKariTotal232.ReadOnly = True
        Me.txtKariTotal232.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.ClearAllText, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKariTotal232.Size = New System.Drawing.Size(116, 20)
        Me.txtKariTotal232.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal232.TabIndex = 0
        Me.txtKariTotal232.TabStop = False
        Me.txtKariTotal232.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariTotal232.Value = Nothing
        '
        'txtKariTotal231
        '
        Me.txtKariTotal231.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal231.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal231.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKariTotal231.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal231.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal231.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal231.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal231.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal231.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal231.Location = New System.Drawing.Point(697, 1241)
        Me.txtKariTotal231.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal231.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal231.Name = "txtKariTotal231"
        Me.txtKariTotal231.ReadOnly = True
    End Sub

End Class
