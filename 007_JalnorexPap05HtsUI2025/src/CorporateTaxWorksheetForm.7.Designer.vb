Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance32 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance33 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtToukiRyuhoShotokuKinUchi
        '
        Me.txtToukiRyuhoShotokuKinUchi.Location = New System.Drawing.Point(250, 364)
        Me.txtToukiRyuhoShotokuKinUchi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiRyuhoShotokuKinUchi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiRyuhoShotokuKinUchi.Name = "txtToukiRyuhoShotokuKinUchi"
        Me.txtToukiRyuhoShotokuKinUchi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiRyuhoShotokuKinUchi.Size = New System.Drawing.Size(137, 21)
        Me.txtToukiRyuhoShotokuKinUchi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoShotokuKinUchi.TabIndex = 13
        Me.txtToukiRyuhoShotokuKinUchi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToukiRyuhoShotokuKinUchi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtToukiRyuhoShotokuKinUchi.Value = Nothing
        '
        'lblToukiRyuhoKin1
        '
        Appearance26.TextVAlignAsString = "Bottom"
        Me.lblToukiRyuhoKin1.Appearance = Appearance26
        Me.lblToukiRyuhoKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblToukiRyuhoKin1.JustifyFull = True
        Me.lblToukiRyuhoKin1.JustifyPaddingLeft = 5
        Me.lblToukiRyuhoKin1.JustifyPaddingRight = 5
        Me.lblToukiRyuhoKin1.Location = New System.Drawing.Point(25, 954)
        Me.lblToukiRyuhoKin1.Name = "lblToukiRyuhoKin1"
        Me.lblToukiRyuhoKin1.Size = New System.Drawing.Size(198, 24)
        Me.lblToukiRyuhoKin1.TabIndex = 782
        Me.lblToukiRyuhoKin1.Text = "当期留保金額"
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 1001)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(393, 1)
        Me.JalnorexLine14.TabIndex = 746
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine8.Location = New System.Drawing.Point(25, 657)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(368, 1)
        Me.JalnorexLine8.TabIndex = 744
        Me.JalnorexLine8.TabStop = False
        '
        'txtToukiHojinZei
        '
        Me.txtToukiHojinZei.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtToukiHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithoutValidating
        Me.txtToukiHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiHojinZei.Location = New System.Drawing.Point(250, 564)
        Me.txtToukiHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiHojinZei.Name = "txtToukiHojinZei"
        Me.txtToukiHojinZei.ReadOnly = True
        Me.txtToukiHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtToukiHojinZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiHojinZei.TabIndex = 17
        Me.txtToukiHojinZei.Value = Nothing
        '
        'lblSashihikiTokiJuminzei3
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.lblSashihikiTokiJuminzei3.Appearance = Appearance28
        Me.lblSashihikiTokiJuminzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei3.Location = New System.Drawing.Point(225, 622)
        Me.lblSashihikiTokiJuminzei3.Name = "lblSashihikiTokiJuminzei3"
        Me.lblSashihikiTokiJuminzei3.Size = New System.Drawing.Size(18, 20)
        Me.lblSashihikiTokiJuminzei3.TabIndex = 825
        Me.lblSashihikiTokiJuminzei3.Text = "13"
        '
        'lblSashihikiTokiJuminzei1
        '
        Appearance29.TextVAlignAsString = "Bottom"
        Me.lblSashihikiTokiJuminzei1.Appearance = Appearance29
        Me.lblSashihikiTokiJuminzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei1.JustifyFull = True
        Me.lblSashihikiTokiJuminzei1.JustifyPaddingLeft = 5
        Me.lblSashihikiTokiJuminzei1.JustifyPaddingRight = 5
        Me.lblSashihikiTokiJuminzei1.Location = New System.Drawing.Point(43, 611)
        Me.lblSashihikiTokiJuminzei1.Name = "lblSashihikiTokiJuminzei1"
        Me.lblSashihikiTokiJuminzei1.Size = New System.Drawing.Size(180, 24)
        Me.lblSashihikiTokiJuminzei1.TabIndex = 826
        Me.lblSashihikiTokiJuminzei1.Text = "住民税額"
        '
        'lblSashihikiTokiJuminzei2
        '
        Appearance30.TextHAlignAsString = "Center"
        Appearance30.TextVAlignAsString = "Top"
        Me.lblSashihikiTokiJuminzei2.Appearance = Appearance30
        Me.lblSashihikiTokiJuminzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiTokiJuminzei2.Location = New System.Drawing.Point(43, 635)
        Me.lblSashihikiTokiJuminzei2.Name = "lblSashihikiTokiJuminzei2"
        Me.lblSashihikiTokiJuminzei2.Size = New System.Drawing.Size(180, 20)
        Me.lblSashihikiTokiJuminzei2.TabIndex = 827
        Me.lblSashihikiTokiJuminzei2.Text = "(28)"
        '
        'txtSashihikiTokiJuminzei
        '
        Me.txtSashihikiTokiJuminzei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiJuminzei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTokiJuminzei.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithoutValidating
        Me.txtSashihikiTokiJuminzei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTokiJuminzei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTokiJuminzei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTokiJuminzei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTokiJuminzei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiJuminzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTokiJuminzei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTokiJuminzei.Location = New System.Drawing.Point(250, 622)
        Me.txtSashihikiTokiJuminzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTokiJuminzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTokiJuminzei.Name = "txtSashihikiTokiJuminzei"
        Me.txtSashihikiTokiJuminzei.ReadOnly = True
        Me.txtSashihikiTokiJuminzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTokiJuminzei.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiTokiJuminzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTokiJuminzei.TabIndex = 18
        Me.txtSashihikiTokiJuminzei.TabStop = False
        Me.txtSashihikiTokiJuminzei.Value = Nothing
        '
        'pnlHtsB03x01
        '
        Me.pnlHtsB03x01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlHtsB03x01.AutoScroll = True
        Me.pnlHtsB03x01.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiRyuhoShotokuKin)
        Me.pnlHtsB03x01.Controls.Add(Me.lblOtherHojinChoboGenzangaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRenketsuHonjinHaitoTokiUketorigaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRenketsuHonjinHaitoTokiShiharaigaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.txtOtherHojinChoboGenzangaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblOtherHojinChoboGenzangaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoTokiHaito3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoZenkiHaito4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblOtherHojinChoboGenzangaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRenketsuHonjinHaitoTokiUketorigaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRenketsuHonjinHaitoTokiShiharaigaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine10)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine9)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine7)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiJuminZeiRate2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiHojinZei2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblEn2)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine12)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine24)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine23)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine22)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblsubTitle1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblsubTitle3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblZeigaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKingaku)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine30)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine32)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine31)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine29)
        Me.pnlHtsB03x01.Controls.Add(Me.txtSashihikiTokiJuminzei2)
        Me.pnlHtsB03x01.Controls.Add(Me.txtJuminzeiKojoGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtChoseiChihoZeiKojoGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtTokuteiKifukinKojoGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei2_2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei2_1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei2_3)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsB03x01.Controls.Add(Me.lblJuminzeiKojoGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChoseiChihoZeiKojoGaku5)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokuteiKifukinKojoGaku4)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine65)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine63)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine62)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine61)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChoseiChihoZeiKojoGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokuteiKifukinKojoGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokuteiKifukinKojoGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine60)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokuteiKifukin)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine54)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine51)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChushoKigyoTokiBasicHojinZei1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiBasicHojinZei1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtChushoKigyoTokiBasicHojinZei)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChushoKigyoTokiBasicHojinZei2)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiBasicHojinZei)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiJuminZei)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiJuminZeiRate)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiJuminZeiRate)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiJuminZei1)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine6)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiJuminZei2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiBasicHojinZei2)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine11)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine36)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine57)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiBasicHojinZei)
        Me.pnlHtsB03x01.Controls.Add(Me.lblJuminzeiKeisan)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokuteiKifukinKojoGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChoseiChihoZeiKojoGaku4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChoseiChihoZeiKojoGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblChoseiChihoZeiKojoGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblJuminzeiKojoGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblJuminzeiKojoGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine41)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRyuhoKojoGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.txtRyuhoKojoGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRyuhoKojoGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblRyuhoKojoGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKin)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblHojinzeiTotal3)
        Me.pnlHtsB03x01.Controls.Add(Me.txtHojinzeiTotal)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblHojinzeiTotal2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblHojinzeiTotal1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblHojinzeiTotal4)
        Me.pnlHtsB03x01.Controls.Add(Me.txtForeignShotokuZeiGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblForeignShotokuZeiGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblForeignShotokuZeiGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblForeignShotokuZeiGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.txtSashihikiTokiJuminzei)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblSashihikiTokiJuminzei3)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiHojinZei)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine8)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine14)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoKin1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiRyuhoShotokuKinUchi)
        Me.pnlHtsB03x01.Controls.Add(Me.lblUchiKakko2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblUchiKakko1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblEn1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtTokiRyuhoTokiHaito)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoTokiHaito1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtTokiRyuhoZenkiHaito)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoZenkiHaito2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoZenkiHaito1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoShotokuKin2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoShotokuKin1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiHojinZei1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtToukiRyuhoKin)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoKin2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiHojinZei5)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoTokiHaito2)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine3)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine5)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine13)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoKin3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoKeisan)
        Me.pnlHtsB03x01.Controls.Add(Me.lblTokiRyuhoZenkiHaito3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblToukiRyuhoShotokuKin3)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine35)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine33)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3000UnderGaku4)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine27)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKinOkuUnderGakuTuki)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKin3000UnderGakuTuki)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuOverGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine26)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine34)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZeiTotal)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZeiOkuOverPercentGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZeiOkuUnderPercentGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZei3000UnderPercentGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKinTotal)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKinOkuOverGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKinOkuUnderGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoKin3000UnderGaku)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiTotal2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiTotal1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZeiOkuOverRate)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiOkuOverPercentGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZeiOkuUnderRate)
        Me.pnlHtsB03x01.Controls.Add(Me.txtKazeiRyuhoZei3000UnderRate)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZei3000UnderPercentGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinTotal2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinTotal1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuOverGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.linHaifun4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuUnderGaku4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuUnderGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuUnderGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblEn5)
        Me.pnlHtsB03x01.Controls.Add(Me.linHaifun3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3000UnderGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3000UnderGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiTotal3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiOkuOverPercentGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiOkuUnderPercentGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZei3000UnderPercentGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblEn4)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinTotal3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuOverGaku3)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuUnderGaku5)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3000UnderGaku5)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine25)
        Me.pnlHtsB03x01.Controls.Add(Me.JalnorexLine40)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoZeiOkuUnderPercentGaku1)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKin3000UnderGaku2)
        Me.pnlHtsB03x01.Controls.Add(Me.lblKazeiRyuhoKinOkuUnderGaku3)
        Me.pnlHtsB03x01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlHtsB03x01.Location = New System.Drawing.Point(5, 48)
        Me.pnlHtsB03x01.Name = "pnlHtsB03x01"
        Me.pnlHtsB03x01.Size = New System.Drawing.Size(841, 456)
        Me.pnlHtsB03x01.TabIndex = 1
        '
        'txtToukiRyuhoShotokuKin
        '
        Me.txtToukiRyuhoShotokuKin.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtToukiRyuhoShotokuKin.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToukiRyuhoShotokuKin.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithoutValidating
        Me.txtToukiRyuhoShotokuKin.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiRyuhoShotokuKin.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoShotokuKin.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtToukiRyuhoShotokuKin.Location = New System.Drawing.Point(250, 389)
        Me.txtToukiRyuhoShotokuKin.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToukiRyuhoShotokuKin.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToukiRyuhoShotokuKin.Name = "txtToukiRyuhoShotokuKin"
        Me.txtToukiRyuhoShotokuKin.ReadOnly = True
        Me.txtToukiRyuhoShotokuKin.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtToukiRyuhoShotokuKin.Size = New System.Drawing.Size(137, 21)
        Me.txtToukiRyuhoShotokuKin.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtToukiRyuhoShotokuKin.TabIndex = 14
        Me.txtToukiRyuhoShotokuKin.Value = Nothing
        '
        'lblOtherHojinChoboGenzangaku3
        '
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Middle"
        Me.lblOtherHojinChoboGenzangaku3.Appearance = Appearance31
        Me.lblOtherHojinChoboGenzangaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHojinChoboGenzangaku3.Location = New System.Drawing.Point(225, 903)
        Me.lblOtherHojinChoboGenzangaku3.Name = "lblOtherHojinChoboGenzangaku3"
        Me.lblOtherHojinChoboGenzangaku3.Size = New System.Drawing.Size(18, 20)
        Me.lblOtherHojinChoboGenzangaku3.TabIndex = 913
        Me.lblOtherHojinChoboGenzangaku3.Text = "18"
        '
        'lblRenketsuHonjinHaitoTokiUketorigaku2
        '
        Appearance32.TextHAlignAsString = "Center"
        Appearance32.TextVAlignAsString = "Middle"
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Appearance = Appearance32
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Location = New System.Drawing.Point(225, 845)
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Name = "lblRenketsuHonjinHaitoTokiUketorigaku2"
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Size = New System.Drawing.Size(18, 20)
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.TabIndex = 912
        Me.lblRenketsuHonjinHaitoTokiUketorigaku2.Text = "17"
        '
        'lblRenketsuHonjinHaitoTokiShiharaigaku2
        '
        Appearance33.TextHAlignAsString = "Center"
        Appearance33.TextVAlignAsString = "Middle"
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Appearance = Appearance33
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Location = New System.Drawing.Point(225, 793)
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Name = "lblRenketsuHonjinHaitoTokiShiharaigaku2"
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Size = New System.Drawing.Size(18, 20)
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.TabIndex = 911
        Me.lblRenketsuHonjinHaitoTokiShiharaigaku2.Text = "16"
        '
        'txtOtherHojinChoboGenzangaku
        '
        Me.txtOtherHojinChoboGenzangaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherHojinChoboGenzangaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherHojinChoboGenzangaku.ClearAction = GrapeCity.Win.Input.ClearAction.ZeroWithoutValidating
        Me.txtOtherHojinChoboGenzangaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOtherHojinChoboGenzangaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherHojinChoboGenzangaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHojinChoboGenzangaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtOtherHojinChoboGenzangaku.Location = New System.Drawing.Point(249, 903)
        Me.txtOtherHojinChoboGenzangaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOtherHojinChoboGenzangaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOtherHojinChoboGenzangaku.Name = "txtOtherHojinChoboGenzangaku"
        Me.txtOtherHojinChoboGenzangaku.ReadOnly = True
        Me.txtOtherHojinChoboGenzangaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOtherHojinChoboGenzangaku.Size = New System.Drawing.Size(138, 20)
        Me.txtOtherHojinChoboGenzangaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOtherHojinChoboGenzangaku.TabIndex = 21
        Me.txtOtherHojinChoboGenzangaku.TabStop = False
        Me.txtOtherHojinChoboGenzangaku.Value = Nothing
        '
        'lblOtherHojinChoboGenzangaku2
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Bottom"
        Me.lblOtherHojinChoboGenzangaku2.Appearance = Appearance34
        Me.lblOtherHojinChoboGenzangaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOtherHojinChoboGenzangaku2.Location = New System.Drawing.Point(37, 927)
        Me.lblOtherHojinChoboGenzangaku2.Name = "lblOtherHojinChoboGenzangaku2"
        Me.lblOtherHojinChoboGenzangaku2.Size = New System.Drawing.Size(175, 15)
        Me.lblOtherHojinChoboGenzangaku2.TabIndex = 907
        Me.lblOtherHojinChoboGenzangaku2.Text = "(別表三(一)付表一「19」)"
        '
        'lblTokiRyuhoTokiHaito3
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoTokiHaito3.Appearance = Appearance35
        Me.lblTokiRyuhoTokiHaito3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoTokiHaito3.Location = New System.Drawing.Point(25, 516)
        Me.lblTokiRyuhoTokiHaito3.Name = "lblTokiRyuhoTokiHaito3"
        Me.lblTokiRyuhoTokiHaito3.Size = New System.Drawing.Size(199, 20)
        Me.lblTokiRyuhoTokiHaito3.TabIndex = 906
        Me.lblTokiRyuhoTokiHaito3.Text = "(通算法人間配当等の額を除く。)"
        '
        'lblTokiRyuhoZenkiHaito4
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblTokiRyuhoZenkiHaito4.Appearance = Appearance36
        Me.lblTokiRyuhoZenkiHaito4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiRyuhoZenkiHaito4.Location = New System.Drawing.Point(25, 441)
    End Sub

End Class
