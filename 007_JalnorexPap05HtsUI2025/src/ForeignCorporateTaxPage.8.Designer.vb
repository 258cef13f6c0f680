Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Control
Partial Class frmHtsB06x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim appearance125 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance90 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance119 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance120 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance122 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance126 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance127 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance128 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance130 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance131 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance132 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance133 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance134 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance135 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance136 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblTokiHojinzeigaku1
        '
        Me.lblTokiHojinzeigaku1.Text = "当期の法人税額"
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine10.Location = New System.Drawing.Point(23, 81)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 1059)
        Me.JalnorexLine10.TabIndex = 726
        Me.JalnorexLine10.TabStop = False
        '
        'lblForeignTokiRieki1
        '
        appearance125.TextVAlignAsString = "Middle"
        Me.lblForeignTokiRieki1.Appearance = appearance125
        Me.lblForeignTokiRieki1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblForeignTokiRieki1.JustifyFull = True
        Me.lblForeignTokiRieki1.JustifyPaddingLeft = 1
        Me.lblForeignTokiRieki1.JustifyPaddingRight = 1
        Me.lblForeignTokiRieki1.Location = New System.Drawing.Point(387, 89)
        Me.lblForeignTokiRieki1.Name = "lblForeignTokiRieki1"
        Me.lblForeignTokiRieki1.Size = New System.Drawing.Size(138, 15)
        Me.lblForeignTokiRieki1.TabIndex = 723
        Me.lblForeignTokiRieki1.Text = "その他の国外源泉所得に係る"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine8.Location = New System.Drawing.Point(384, 81)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 1058)
        Me.JalnorexLine8.TabIndex = 613
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine7.Location = New System.Drawing.Point(548, 60)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(276, 1)
        Me.JalnorexLine7.TabIndex = 612
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine6.Location = New System.Drawing.Point(365, 81)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(458, 1)
        Me.JalnorexLine6.TabIndex = 610
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine4.Location = New System.Drawing.Point(685, 35)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 230)
        Me.JalnorexLine4.TabIndex = 609
        Me.JalnorexLine4.TabStop = False
        '
        'YenUnitLabel1
        '
        appearance141.TextHAlignAsString = "Center"
        appearance141.TextVAlignAsString = "Middle"
        Me.YenUnitLabel1.Appearance = appearance141
        Me.YenUnitLabel1.AutoSize = True
        Me.YenUnitLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel1.Location = New System.Drawing.Point(344, 39)
        Me.YenUnitLabel1.Name = "lblYen1"
        Me.YenUnitLabel1.Size = New System.Drawing.Size(17, 14)
        Me.YenUnitLabel1.TabIndex = 607
        Me.YenUnitLabel1.Text = "円"
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine3.Location = New System.Drawing.Point(365, 35)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(1, 1104)
        Me.JalnorexLine3.TabIndex = 606
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine2
        '
        Me.JalnorexLine2.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine2.Location = New System.Drawing.Point(227, 35)
        Me.JalnorexLine2.Name = "JalnorexLine2"
        Me.JalnorexLine2.Size = New System.Drawing.Size(1, 1105)
        Me.JalnorexLine2.TabIndex = 605
        Me.JalnorexLine2.TabStop = False
        '
        'lblTokiKojoForeignHojinZei2
        '
        appearance90.TextHAlignAsString = "Center"
        appearance90.TextVAlignAsString = "Top"
        Me.lblTokiKojoForeignHojinZei2.Appearance = appearance90
        Me.lblTokiKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoForeignHojinZei2.Location = New System.Drawing.Point(27, 60)
        Me.lblTokiKojoForeignHojinZei2.Name = "lblTokiKojoForeignHojinZei2"
        Me.lblTokiKojoForeignHojinZei2.Size = New System.Drawing.Size(156, 21)
        Me.lblTokiKojoForeignHojinZei2.TabIndex = 603
        Me.lblTokiKojoForeignHojinZei2.Text = "(別表六(二の二)｢21｣)"
        '
        'lblTokiKojoForeignHojinZei1
        '
        appearance119.TextHAlignAsString = "Center"
        appearance119.TextVAlignAsString = "Bottom"
        Me.lblTokiKojoForeignHojinZei1.Appearance = appearance119
        Me.lblTokiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiKojoForeignHojinZei1.JustifyFull = True
        Me.lblTokiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblTokiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblTokiKojoForeignHojinZei1.Location = New System.Drawing.Point(3, 36)
        Me.lblTokiKojoForeignHojinZei1.Name = "lblTokiKojoForeignHojinZei1"
        Me.lblTokiKojoForeignHojinZei1.Size = New System.Drawing.Size(207, 23)
        Me.lblTokiKojoForeignHojinZei1.TabIndex = 602
        Me.lblTokiKojoForeignHojinZei1.Text = "当期の控除対象外国法人税額"
        '
        'lblKubun
        '
        appearance120.TextVAlignAsString = "Middle"
        Me.lblKubun.Appearance = appearance120
        Me.lblKubun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKubun.JustifyFull = True
        Me.lblKubun.JustifyPaddingLeft = 20
        Me.lblKubun.JustifyPaddingRight = 20
        Me.lblKubun.Location = New System.Drawing.Point(378, 46)
        Me.lblKubun.Name = "lblKubun"
        Me.lblKubun.Size = New System.Drawing.Size(150, 21)
        Me.lblKubun.TabIndex = 600
        Me.lblKubun.Text = "区分"
        '
        'lblForeignShotoku
        '
        appearance121.TextVAlignAsString = "Bottom"
        Me.lblForeignShotoku.Appearance = appearance121
        Me.lblForeignShotoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblForeignShotoku.JustifyPaddingLeft = 5
        Me.lblForeignShotoku.JustifyPaddingRight = 5
        Me.lblForeignShotoku.Location = New System.Drawing.Point(565, 42)
        Me.lblForeignShotoku.Name = "lblForeignShotoku"
        Me.lblForeignShotoku.Size = New System.Drawing.Size(99, 14)
        Me.lblForeignShotoku.TabIndex = 598
        Me.lblForeignShotoku.Text = "国外所得対応分"
        '
        'lblHikazeiShotoku
        '
        appearance122.TextVAlignAsString = "Bottom"
        Me.lblHikazeiShotoku.Appearance = appearance122
        Me.lblHikazeiShotoku.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotoku.JustifyPaddingLeft = 5
        Me.lblHikazeiShotoku.JustifyPaddingRight = 5
        Me.lblHikazeiShotoku.Location = New System.Drawing.Point(691, 40)
        Me.lblHikazeiShotoku.Name = "lblHikazeiShotoku"
        Me.lblHikazeiShotoku.Size = New System.Drawing.Size(128, 16)
        Me.lblHikazeiShotoku.TabIndex = 597
        Me.lblHikazeiShotoku.Text = "①のうち非課税所得分"
        '
        'txtForeignTokiRiekiForeign
        '
        Me.txtForeignTokiRiekiForeign.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignTokiRiekiForeign.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignTokiRiekiForeign.ControlEffect = GrapeCity.Win.Input.ControlEffect.Fix
        Me.txtForeignTokiRiekiForeign.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignTokiRiekiForeign.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTokiRiekiForeign.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignTokiRiekiForeign.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignTokiRiekiForeign.Location = New System.Drawing.Point(555, 98)
        Me.txtForeignTokiRiekiForeign.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignTokiRiekiForeign.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignTokiRiekiForeign.Name = "txtForeignTokiRiekiForeign"
        Me.txtForeignTokiRiekiForeign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignTokiRiekiForeign.Size = New System.Drawing.Size(124, 21)
        Me.txtForeignTokiRiekiForeign.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTokiRiekiForeign.TabIndex = 7
        Me.txtForeignTokiRiekiForeign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtForeignTokiRiekiForeign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtForeignTokiRiekiForeign.Value = Nothing
        '
        'txtForeignTokiRiekiHikazei
        '
        Me.txtForeignTokiRiekiHikazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtForeignTokiRiekiHikazei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtForeignTokiRiekiHikazei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Fix
        Me.txtForeignTokiRiekiHikazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignTokiRiekiHikazei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTokiRiekiHikazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtForeignTokiRiekiHikazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtForeignTokiRiekiHikazei.Location = New System.Drawing.Point(693, 98)
        Me.txtForeignTokiRiekiHikazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtForeignTokiRiekiHikazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtForeignTokiRiekiHikazei.Name = "txtForeignTokiRiekiHikazei"
        Me.txtForeignTokiRiekiHikazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtForeignTokiRiekiHikazei.Size = New System.Drawing.Size(124, 21)
        Me.txtForeignTokiRiekiHikazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtForeignTokiRiekiHikazei.TabIndex = 8
        Me.txtForeignTokiRiekiHikazei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtForeignTokiRiekiHikazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtForeignTokiRiekiHikazei.Value = Nothing
        '
        'txtTokiKojoForeignHojinZei
        '
        Me.txtTokiKojoForeignHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtTokiKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.Fix
        Me.txtTokiKojoForeignHojinZei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiKojoForeignHojinZei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiKojoForeignHojinZei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiKojoForeignHojinZei.Location = New System.Drawing.Point(235, 56)
        Me.txtTokiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiKojoForeignHojinZei.Name = "txtTokiKojoForeignHojinZei"
        Me.txtTokiKojoForeignHojinZei.ReadOnly = True
        Me.txtTokiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiKojoForeignHojinZei.Size = New System.Drawing.Size(124, 21)
        Me.txtTokiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTokiKojoForeignHojinZei.TabIndex = 0
        Me.txtTokiKojoForeignHojinZei.TabStop = False
        Me.txtTokiKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiKojoForeignHojinZei.Value = Nothing
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine5.Location = New System.Drawing.Point(2, 81)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(363, 1)
        Me.JalnorexLine5.TabIndex = 473
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine59
        '
        Me.JalnorexLine59.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine59.Location = New System.Drawing.Point(2, 35)
        Me.JalnorexLine59.Name = "JalnorexLine59"
        Me.JalnorexLine59.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine59.TabIndex = 472
        Me.JalnorexLine59.TabStop = False
        '
        'lblSubTitle1
        '
        appearance124.TextHAlignAsString = "Center"
        appearance124.TextVAlignAsString = "Middle"
        Me.lblSubTitle1.Appearance = appearance124
        Me.lblSubTitle1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTitle1.JustifyFull = True
        Me.lblSubTitle1.JustifyPaddingLeft = 200
        Me.lblSubTitle1.JustifyPaddingRight = 200
        Me.lblSubTitle1.Location = New System.Drawing.Point(3, 3)
        Me.lblSubTitle1.Name = "lblSubTitle1"
        Me.lblSubTitle1.Size = New System.Drawing.Size(818, 30)
        Me.lblSubTitle1.TabIndex = 471
        Me.lblSubTitle1.Text = "Ⅰ 法人税に係る外国税額の控除に関する明細書"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.LeftVirtical
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 1513)
        Me.JalnorexLine34.TabIndex = 48
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(2, 1)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(821, 2)
        Me.JalnorexLine12.TabIndex = 49
        Me.JalnorexLine12.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Pap05.Framework.UI.JalnorexLine.LineTypes.TopLine
        Me.JalnorexLine40.LineWidth = 2
        Me.JalnorexLine40.Location = New System.Drawing.Point(1, 1513)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine40.TabIndex = 470
        Me.JalnorexLine40.TabStop = False
        '
        'lblHo69jyo2KoKojoKingaku2
        '
        appearance126.TextHAlignAsString = "Center"
        appearance126.TextVAlignAsString = "Bottom"
        Me.lblHo69jyo2KoKojoKingaku2.Appearance = appearance126
        Me.lblHo69jyo2KoKojoKingaku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHo69jyo2KoKojoKingaku2.JustifyFull = True
        Me.lblHo69jyo2KoKojoKingaku2.JustifyPaddingLeft = 1
        Me.lblHo69jyo2KoKojoKingaku2.Location = New System.Drawing.Point(25, 917)
        Me.lblHo69jyo2KoKojoKingaku2.Name = "lblHo69jyo2KoKojoKingaku2"
        Me.lblHo69jyo2KoKojoKingaku2.Size = New System.Drawing.Size(183, 17)
        Me.lblHo69jyo2KoKojoKingaku2.TabIndex = 864
        Me.lblHo69jyo2KoKojoKingaku2.Text = "控除できる金額"
        '
        'lblHo69jyo1KoKojoKingaku3
        '
        appearance127.TextVAlignAsString = "Middle"
        Me.lblHo69jyo1KoKojoKingaku3.Appearance = appearance127
        Me.lblHo69jyo1KoKojoKingaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblHo69jyo1KoKojoKingaku3.JustifyFull = True
        Me.lblHo69jyo1KoKojoKingaku3.JustifyPaddingLeft = 1
        Me.lblHo69jyo1KoKojoKingaku3.JustifyPaddingRight = 1
        Me.lblHo69jyo1KoKojoKingaku3.Location = New System.Drawing.Point(25, 886)
        Me.lblHo69jyo1KoKojoKingaku3.Name = "lblHo69jyo1KoKojoKingaku3"
        Me.lblHo69jyo1KoKojoKingaku3.Size = New System.Drawing.Size(183, 15)
        Me.lblHo69jyo1KoKojoKingaku3.TabIndex = 862
        Me.lblHo69jyo1KoKojoKingaku3.Text = "((1)と(17)のうち少ない金額)"
        '
        'lblKojoGendoCalcHikakuForeignShotoku2
        '
        appearance128.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Appearance = appearance128
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcHikakuForeignShotoku2.JustifyFull = True
        Me.lblKojoGendoCalcHikakuForeignShotoku2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcHikakuForeignShotoku2.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Location = New System.Drawing.Point(52, 781)
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Name = "lblKojoGendoCalcHikakuForeignShotoku2"
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Size = New System.Drawing.Size(152, 21)
        Me.lblKojoGendoCalcHikakuForeignShotoku2.TabIndex = 849
        Me.lblKojoGendoCalcHikakuForeignShotoku2.Text = "((14)と(15)のうち少ない金額)"
        '
        'lblKojoGendoCalcChoseiForeignShotokuTotal1
        '
        appearance129.TextVAlignAsString = "Middle"
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Appearance = appearance129
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.JustifyPaddingRight = 1
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Location = New System.Drawing.Point(88, 572)
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Name = "lblKojoGendoCalcChoseiForeignShotokuTotal1"
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Size = New System.Drawing.Size(73, 17)
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.TabIndex = 987
        Me.lblKojoGendoCalcChoseiForeignShotokuTotal1.Text = "(10) ＋ (11)"
        '
        'lblKojoGendoCalcChoseiForeignGensenShotoku2
        '
        appearance130.TextHAlignAsString = "Center"
        appearance130.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Appearance = appearance130
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Location = New System.Drawing.Point(44, 533)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Name = "lblKojoGendoCalcChoseiForeignGensenShotoku2"
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Size = New System.Drawing.Size(163, 16)
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.TabIndex = 978
        Me.lblKojoGendoCalcChoseiForeignGensenShotoku2.Text = "に係る所得の金額"
        '
        'lblTokiShotoku2
        '
        appearance131.TextVAlignAsString = "Middle"
        Me.lblTokiShotoku2.Appearance = appearance131
        Me.lblTokiShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShotoku2.JustifyFull = True
        Me.lblTokiShotoku2.JustifyPaddingLeft = 1
        Me.lblTokiShotoku2.JustifyPaddingRight = 1
        Me.lblTokiShotoku2.Location = New System.Drawing.Point(50, 437)
        Me.lblTokiShotoku2.Name = "lblTokiShotoku2"
        Me.lblTokiShotoku2.Size = New System.Drawing.Size(150, 14)
        Me.lblTokiShotoku2.TabIndex = 840
        Me.lblTokiShotoku2.Text = "(3)+(4)+(5)-(6)-(7)+(8)"
        '
        'lblTokiShotoku3
        '
        appearance132.TextVAlignAsString = "Middle"
        Me.lblTokiShotoku3.Appearance = appearance132
        Me.lblTokiShotoku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiShotoku3.JustifyPaddingLeft = 1
        Me.lblTokiShotoku3.JustifyPaddingRight = 1
        Me.lblTokiShotoku3.Location = New System.Drawing.Point(67, 451)
        Me.lblTokiShotoku3.Name = "lblTokiShotoku3"
        Me.lblTokiShotoku3.Size = New System.Drawing.Size(120, 17)
        Me.lblTokiShotoku3.TabIndex = 960
        Me.lblTokiShotoku3.Text = "(マイナスの場合は０)"
        '
        'lblKojoGendoCalcChoseiForeignJigyoshoShotoku1
        '
        appearance133.TextHAlignAsString = "Center"
        appearance133.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Appearance = appearance133
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Location = New System.Drawing.Point(43, 472)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Name = "lblKojoGendoCalcChoseiForeignJigyoshoShotoku1"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Size = New System.Drawing.Size(164, 16)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.TabIndex = 973
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku1.Text = "国外事業所等帰属所得"
        '
        'lblKojoGendoCalcChoseiForeignJigyoshoShotoku2
        '
        appearance134.TextHAlignAsString = "Center"
        appearance134.TextVAlignAsString = "Bottom"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Appearance = appearance134
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.JustifyFull = True
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.JustifyPaddingLeft = 1
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Location = New System.Drawing.Point(44, 487)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Name = "lblKojoGendoCalcChoseiForeignJigyoshoShotoku2"
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Size = New System.Drawing.Size(163, 16)
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.TabIndex = 974
        Me.lblKojoGendoCalcChoseiForeignJigyoshoShotoku2.Text = "に係る所得の金額"
        '
        'lblUnionLossExcessSonkinSannyugaku3
        '
        appearance135.TextVAlignAsString = "Middle"
        Me.lblUnionLossExcessSonkinSannyugaku3.Appearance = appearance135
        Me.lblUnionLossExcessSonkinSannyugaku3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnionLossExcessSonkinSannyugaku3.JustifyPaddingLeft = 1
        Me.lblUnionLossExcessSonkinSannyugaku3.JustifyPaddingRight = 1
        Me.lblUnionLossExcessSonkinSannyugaku3.Location = New System.Drawing.Point(78, 402)
        Me.lblUnionLossExcessSonkinSannyugaku3.Name = "lblUnionLossExcessSonkinSannyugaku3"
        Me.lblUnionLossExcessSonkinSannyugaku3.Size = New System.Drawing.Size(94, 16)
        Me.lblUnionLossExcessSonkinSannyugaku3.TabIndex = 962
        Me.lblUnionLossExcessSonkinSannyugaku3.Text = "(別表九(二)｢9｣)"
        '
        'lblUnionLossExcessSonkinSannyugaku1
        '
        appearance136.TextHAlignAsString = "Center"
        appearance136.TextVAlignAsString = "Bottom"
        Me.lblUnionLossExcessSonkinSannyugaku1.Appearance = appearance136
        Me.lblUnionLossExcessSonkinSannyugaku1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnionLossExcessSonkinSannyugaku1.JustifyFull = True
        Me.lblUnionLossExcessSonkinSannyugaku1.JustifyPaddingLeft = 1
        Me.lblUnionLossExcessSonkinSannyugaku1.Location = New System.Drawing.Point(43, 373)
        Me.lblUnionLossExcessSonkinSannyugaku1.Name = "lblUnionLossExcessSonkinSannyugaku1"
        Me.lblUnionLossExcessSonkinSannyugaku1.Size = New System.Drawing.Size(164, 16)
        Me.lblUnionLossExcessSonkinSannyugaku1.TabIndex = 836
        Me.lblUnionLossExcessSonkinSannyugaku1.Text = "組合等損失超過合計額"
        '
        'txtUnionLossExcessSonkinSannyugaku
        '
        Me.txtUnionLossExcessSonkinSannyugaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUnionLossExcessSonkinSannyugaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtUnionLossExcessSonkinSannyugaku.ControlEffect = GrapeCity.Win.Input.ControlEffect.Fix
        Me.txtUnionLossExcessSonkinSannyugaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUnionLossExcessSonkinSannyugaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtUnionLossExcessSonkinSannyugaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUnionLossExcessSonkinSannyugaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUnionLossExcessSonkinSannyugaku.Location = New System.Drawing.Point(235, 385)
        Me.txtUnionLossExcessSonkinSannyugaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUnionLossExcessSonkinSannyugaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUnionLossExcessSonkinSannyugaku.Name = "txtUnionLossExcessSonkinSannyugaku"

    End Sub


End Class
