Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Utility
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025.MultiRowEx
Imports GrapeCity.Win.BaseGrid

Partial Public Class frmHtsB04
    Inherits frmHtsTreePageBase


#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim lblForeignShotokuZeiSogaku4_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblForeignShotokuZeiSogaku1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKasanHojinZei1_1_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKariTotal21_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKariTotal2Asterisk_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblKariTotal22_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        'txtForeignShotokuZeiSogaku
        Dim KeyActionData57_3 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_3 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtForeignShotokuZeiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_3, KeyActionStatuses57_3)
        Me.txtForeignShotokuZeiSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtForeignShotokuZeiSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtForeignShotokuZeiSogaku.TabIndex = 1661
        Me.txtForeignShotokuZeiSogaku.TabStop = False
        Me.txtForeignShotokuZeiSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtForeignShotokuZeiSogaku.Value = Nothing
        '
        'lblForeignShotokuZeiSogaku4
        '
        lblForeignShotokuZeiSogaku4_Appearance.TextHAlignAsString = "Center"
        lblForeignShotokuZeiSogaku4_Appearance.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiSogaku4.Appearance = lblForeignShotokuZeiSogaku4_Appearance
        Me.lblForeignShotokuZeiSogaku4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuZeiSogaku4.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuZeiSogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiSogaku4.Location = New System.Drawing.Point(328, 1460)
        Me.lblForeignShotokuZeiSogaku4.Name = "lblForeignShotokuZeiSogaku4"
        Me.lblForeignShotokuZeiSogaku4.Size = New System.Drawing.Size(21, 22)
        Me.lblForeignShotokuZeiSogaku4.TabIndex = 1660
        Me.lblForeignShotokuZeiSogaku4.Text = "31"
        Me.lblForeignShotokuZeiSogaku4.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'lblForeignShotokuZeiSogaku1
        '
        lblForeignShotokuZeiSogaku1_Appearance.TextVAlignAsString = "Middle"
        Me.lblForeignShotokuZeiSogaku1.Appearance = lblForeignShotokuZeiSogaku1_Appearance
        Me.lblForeignShotokuZeiSogaku1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblForeignShotokuZeiSogaku1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblForeignShotokuZeiSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotokuZeiSogaku1.JustifyFull = True
        Me.lblForeignShotokuZeiSogaku1.Location = New System.Drawing.Point(8, 1457)
        Me.lblForeignShotokuZeiSogaku1.Name = "lblForeignShotokuZeiSogaku1"
        Me.lblForeignShotokuZeiSogaku1.Size = New System.Drawing.Size(316, 14)
        Me.lblForeignShotokuZeiSogaku1.TabIndex = 1658
        Me.lblForeignShotokuZeiSogaku1.Text = "分配時調整外国税相当額及び外国関係会社等に"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 1492)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine14.TabIndex = 1657
        Me.JalnorexLine14.TabStop = False
        '
        'txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku
        '
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Location = New System.Drawing.Point(697, 1659)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Name = "txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku"
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.ReadOnly = True
        Dim KeyActionData57_13 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_13 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_13, KeyActionStatuses57_13)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Size = New System.Drawing.Size(116, 20)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.TabIndex = 24
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinShagaiKingaku.Value = Nothing
        '
        'txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku
        '
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Location = New System.Drawing.Point(354, 1659)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Name = "txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku"
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.ReadOnly = True
        Dim KeyActionData57_4 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_4 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_4, KeyActionStatuses57_4)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Size = New System.Drawing.Size(128, 20)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TabIndex = 1651
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TabStop = False
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChukanKurimodoshiKampuSaigaiKessonEkikinSogaku.Value = Nothing
        '
        'JalnorexLine84
        '
        Me.JalnorexLine84.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine84.Location = New System.Drawing.Point(1, 1683)
        Me.JalnorexLine84.Name = "JalnorexLine84"
        Me.JalnorexLine84.Size = New System.Drawing.Size(828, 1)
        Me.JalnorexLine84.TabIndex = 1621
        Me.JalnorexLine84.TabStop = False
        '
        'txtGaikokuHojinZei3
        '
        Me.txtGaikokuHojinZei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtGaikokuHojinZei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGaikokuHojinZei3.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtGaikokuHojinZei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGaikokuHojinZei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGaikokuHojinZei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGaikokuHojinZei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinZei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGaikokuHojinZei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtGaikokuHojinZei3.Location = New System.Drawing.Point(697, 1425)
        Me.txtGaikokuHojinZei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGaikokuHojinZei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGaikokuHojinZei3.Name = "txtGaikokuHojinZei3"
        Me.txtGaikokuHojinZei3.ReadOnly = True
        Dim KeyActionData57_5 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_5 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtGaikokuHojinZei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_5, KeyActionStatuses57_5)
        Me.txtGaikokuHojinZei3.Size = New System.Drawing.Size(116, 20)
        Me.txtGaikokuHojinZei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtGaikokuHojinZei3.TabIndex = 18
        Me.txtGaikokuHojinZei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGaikokuHojinZei3.Value = Nothing
        '
        'lblKasanHojinZei1_1
        '
        lblKasanHojinZei1_1_Appearance.TextVAlignAsString = "Middle"
        Me.lblKasanHojinZei1_1.Appearance = lblKasanHojinZei1_1_Appearance
        Me.lblKasanHojinZei1_1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKasanHojinZei1_1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKasanHojinZei1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanHojinZei1_1.JustifyFull = True
        Me.lblKasanHojinZei1_1.Location = New System.Drawing.Point(36, 70)
        Me.lblKasanHojinZei1_1.Name = "lblKasanHojinZei1_1"
        Me.lblKasanHojinZei1_1.Size = New System.Drawing.Size(288, 26)
        Me.lblKasanHojinZei1_1.TabIndex = 1618
        Me.lblKasanHojinZei1_1.Text = "損金経理をした法人税及び地方法人税（附帯税を除く。）"
        '
        'lblKariTotal21
        '
        lblKariTotal21_Appearance.TextHAlignAsString = "Center"
        lblKariTotal21_Appearance.TextVAlignAsString = "Middle"
        Me.lblKariTotal21.Appearance = lblKariTotal21_Appearance
        Me.lblKariTotal21.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariTotal21.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariTotal21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariTotal21.Location = New System.Drawing.Point(8, 1271)
        Me.lblKariTotal21.Name = "lblKariTotal21"
        Me.lblKariTotal21.Size = New System.Drawing.Size(316, 38)
        Me.lblKariTotal21.TabIndex = 1617
        Me.lblKariTotal21.Text = "仮　　　　　 　　　　　計"
        '
        'txtKariTotal232
        '
        Me.txtKariTotal232.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal232.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal232.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKariTotal232.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal232.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal232.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal232.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal232.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal232.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal232.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal232.Location = New System.Drawing.Point(697, 1291)
        Me.txtKariTotal232.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal232.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal232.Name = "txtKariTotal232"
        Me.txtKariTotal232.ReadOnly = True
        Dim KeyActionData57_2 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_2 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKariTotal232.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_2, KeyActionStatuses57_2)
        Me.txtKariTotal232.Size = New System.Drawing.Size(116, 20)
        Me.txtKariTotal232.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal232.TabIndex = 0
        Me.txtKariTotal232.TabStop = False
        Me.txtKariTotal232.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariTotal232.Value = Nothing
        '
        'txtKariTotal231
        '
        Me.txtKariTotal231.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal231.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal231.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKariTotal231.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal231.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal231.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal231.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal231.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal231.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal231.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal231.Location = New System.Drawing.Point(697, 1269)
        Me.txtKariTotal231.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal231.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal231.Name = "txtKariTotal231"
        Me.txtKariTotal231.ReadOnly = True
        Dim KeyActionData57_21 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_21 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKariTotal231.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_21, KeyActionStatuses57_21)
        Me.txtKariTotal231.Size = New System.Drawing.Size(116, 20)
        Me.txtKariTotal231.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal231.TabIndex = 0
        Me.txtKariTotal231.TabStop = False
        Me.txtKariTotal231.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariTotal231.Value = Nothing
        '
        'txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho
        '
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.BackColor = System.Drawing.Color.White
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Location = New System.Drawing.Point(505, 2090)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Name = "txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho"
        Dim KeyActionData57_11 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_11 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_11, KeyActionStatuses57_11)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Size = New System.Drawing.Size(113, 20)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.TabIndex = 30
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuRyuho.Value = Nothing
        '
        'lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2
        '
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.Location = New System.Drawing.Point(489, 2094)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.Size = New System.Drawing.Size(14, 12)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.TabIndex = 1613
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus2.Text = "△"
        '
        'txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku
        '
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Location = New System.Drawing.Point(366, 2090)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Name = "txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku"
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.ReadOnly = True
        Dim KeyActionData57_12 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_12 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_12, KeyActionStatuses57_12)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Size = New System.Drawing.Size(116, 20)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.TabIndex = 0
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.TabStop = False
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKansaiChubuSaitoshiJumbiKinSonkinsannyuSogaku.Value = Nothing
        '
        'lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1
        '
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.Location = New System.Drawing.Point(351, 2094)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.Name = "lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1"
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.Size = New System.Drawing.Size(14, 12)
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.TabIndex = 1611
        Me.lblKansaiChubuSaitoshiJumbiKinSonkinsannyuMinus1.Text = "△"
        '
        'lblKariTotal2Asterisk
        '
        lblKariTotal2Asterisk_Appearance.TextVAlignAsString = "Middle"
        Me.lblKariTotal2Asterisk.Appearance = lblKariTotal2Asterisk_Appearance
        Me.lblKariTotal2Asterisk.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariTotal2Asterisk.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariTotal2Asterisk.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariTotal2Asterisk.Location = New System.Drawing.Point(626, 1270)
        Me.lblKariTotal2Asterisk.Name = "lblKariTotal2Asterisk"
        Me.lblKariTotal2Asterisk.Size = New System.Drawing.Size(68, 18)
        Me.lblKariTotal2Asterisk.TabIndex = 1610
        Me.lblKariTotal2Asterisk.Text = "外 ※"
        '
        'txtKariTotal22
        '
        Me.txtKariTotal22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal22.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKariTotal22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal22.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal22.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal22.Location = New System.Drawing.Point(490, 1280)
        Me.txtKariTotal22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal22.Name = "txtKariTotal22"
        Me.txtKariTotal22.ReadOnly = True
        Dim KeyActionData57_8 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_8 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKariTotal22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_8, KeyActionStatuses57_8)
        Me.txtKariTotal22.Size = New System.Drawing.Size(128, 20)
        Me.txtKariTotal22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal22.TabIndex = 0
        Me.txtKariTotal22.TabStop = False
        Me.txtKariTotal22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariTotal22.Value = Nothing
        '
        'txtKariTotal21
        '
        Me.txtKariTotal21.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariTotal21.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtKariTotal21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariTotal21.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKariTotal21.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKariTotal21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariTotal21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKariTotal21.Location = New System.Drawing.Point(354, 1280)
        Me.txtKariTotal21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariTotal21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariTotal21.Name = "txtKariTotal21"
        Me.txtKariTotal21.ReadOnly = True
        Dim KeyActionData57_9 As String() = New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}
        Dim KeyActionStatuses57_9 As GrapeCity.Win.Input.KeyActions() = New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)}
        Me.txtKariTotal21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(KeyActionData57_9, KeyActionStatuses57_9)
        Me.txtKariTotal21.Size = New System.Drawing.Size(128, 20)
        Me.txtKariTotal21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKariTotal21.TabIndex = 0
        Me.txtKariTotal21.TabStop = False
        Me.txtKariTotal21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKariTotal21.Value = Nothing
        '
        'lblKariTotal22
        '
        lblKariTotal22_Appearance.TextHAlignAsString = "Center"
        lblKariTotal22_Appearance.TextVAlignAsString = "Middle"
        Me.lblKariTotal22.Appearance = lblKariTotal22_Appearance
        Me.lblKariTotal22.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKariTotal22.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKariTotal22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKariTotal22.Location = New System.Drawing.Point(328, 1269)
        Me.lblKariTotal22.Name = "lblKariTotal22"
        Me.lblKariTotal22.Size = New System.Drawing.Size(21, 42)
        Me.lblKariTotal22.TabIndex = 1607
        Me.lblKariTotal22.Text = "26"
        Me.lblKariTotal22.UseOsThemes = Infragistics.Win.DefaultableBoolean.[False]
        '
        'txtChokaRishiSonkinSannyu3
        '
        Me.txtChokaRishiSonkinSannyu3.BackColor = System.Drawing.Color.White
        Me.txtChokaRishiSonkinSannyu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChokaRishiSonkinSannyu3.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToMinimum
        Me.txtChokaRishiSonkinSannyu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChokaRishiSonkinSannyu3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtChokaRishiSonkinSannyu3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaRishiSonkinSannyu3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChokaRishiSonkinSannyu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChokaRishiSonkinSannyu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChokaRishiSonkinSannyu3.Location = New System.Drawing.Point(711, 1241)
        Me.txtChokaRishiSonkinSannyu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChokaRishiSonkinSannyu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})

    End Sub

#End Region

End Class
