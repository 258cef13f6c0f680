Partial Public Class frmHtsYoteiDofukenSono2
    Inherits Pap05.Hts.UI2025.frmHtsShinkokushoYoteiInputTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        lblShuseiJigyozeigakuNo.TabStop = False
        lblShuseiJigyozeigakuNo.Text = "20"
        lblShuseiJigyozeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblYoteiShinkokuZeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblYoteiShinkokuZeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblYoteiShinkokuZeigakuNo.IsEllipse = True
        Me.lblYoteiShinkokuZeigakuNo.Location = New System.Drawing.Point(356, 755)
        Me.lblYoteiShinkokuZeigakuNo.Name = "lblYoteiShinkokuZeigakuNo"
        Me.lblYoteiShinkokuZeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblYoteiShinkokuZeigakuNo.TabIndex = 0
        Me.lblYoteiShinkokuZeigakuNo.TabStop = False
        Me.lblYoteiShinkokuZeigakuNo.Text = "19"
        Me.lblYoteiShinkokuZeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblD1ShunyuWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD1ShunyuWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShunyuWarigakuNo.IsEllipse = True
        Me.lblD1ShunyuWarigakuNo.Location = New System.Drawing.Point(356, 528)
        Me.lblD1ShunyuWarigakuNo.Name = "lblD1ShunyuWarigakuNo"
        Me.lblD1ShunyuWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShunyuWarigakuNo.TabIndex = 0
        Me.lblD1ShunyuWarigakuNo.TabStop = False
        Me.lblD1ShunyuWarigakuNo.Text = "12"
        Me.lblD1ShunyuWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblD1ShihonWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD1ShihonWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShihonWarigakuNo.IsEllipse = True
        Me.lblD1ShihonWarigakuNo.Location = New System.Drawing.Point(356, 472)
        Me.lblD1ShihonWarigakuNo.Name = "lblD1ShihonWarigakuNo"
        Me.lblD1ShihonWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShihonWarigakuNo.TabIndex = 0
        Me.lblD1ShihonWarigakuNo.TabStop = False
        Me.lblD1ShihonWarigakuNo.Text = "11"
        Me.lblD1ShihonWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblD1FukakachiWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD1FukakachiWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1FukakachiWarigakuNo.IsEllipse = True
        Me.lblD1FukakachiWarigakuNo.Location = New System.Drawing.Point(356, 444)
        Me.lblD1FukakachiWarigakuNo.Name = "lblD1FukakachiWarigakuNo"
        Me.lblD1FukakachiWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1FukakachiWarigakuNo.TabIndex = 0
        Me.lblD1FukakachiWarigakuNo.TabStop = False
        Me.lblD1FukakachiWarigakuNo.Text = "10"
        Me.lblD1FukakachiWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblD1ShotokuWarigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblD1ShotokuWarigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblD1ShotokuWarigakuNo.IsEllipse = True
        Me.lblD1ShotokuWarigakuNo.Location = New System.Drawing.Point(356, 416)
        Me.lblD1ShotokuWarigakuNo.Name = "lblD1ShotokuWarigakuNo"
        Me.lblD1ShotokuWarigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblD1ShotokuWarigakuNo.TabIndex = 0
        Me.lblD1ShotokuWarigakuNo.TabStop = False
        Me.lblD1ShotokuWarigakuNo.Text = "9"
        Me.lblD1ShotokuWarigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JalnorexLine188.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine188.Location = New System.Drawing.Point(0, 440)
        Me.JalnorexLine188.Name = "JalnorexLine188"
        Me.JalnorexLine188.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine188.TabIndex = 0
        Me.JalnorexLine188.TabStop = False
        lblD1ShotokuWarigaku2.Appearance.TextVAlignAsString = "Middle"
        lblD1ShotokuWarigaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblD1ShotokuWarigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblD1ShotokuWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblD1ShotokuWarigaku2.Location = New System.Drawing.Point(133, 415)
        Me.lblD1ShotokuWarigaku2.Name = "lblD1ShotokuWarigaku2"
        Me.lblD1ShotokuWarigaku2.Size = New System.Drawing.Size(223, 22)
        Me.lblD1ShotokuWarigaku2.TabIndex = 0
        lblD1ShotokuWarigaku2.Text = "(　 　× 6 / 前事業年度の月数　　 )"
        lblJigyoZeigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoZeigaku3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeigaku3.IsEllipse = True
        Me.lblJigyoZeigaku3.Location = New System.Drawing.Point(252, 360)
        Me.lblJigyoZeigaku3.Name = "lblJigyoZeigaku3"
        Me.lblJigyoZeigaku3.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoZeigaku3.TabIndex = 0
        Me.lblJigyoZeigaku3.TabStop = False
        Me.lblJigyoZeigaku3.Text = "54"
        Me.lblJigyoZeigaku3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblJigyoZeigaku2.Appearance.TextVAlignAsString = "Middle"
        lblJigyoZeigaku2.BackColorInternal = System.Drawing.Color.Transparent
        lblJigyoZeigaku2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblJigyoZeigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoZeigaku2.Location = New System.Drawing.Point(236, 360)
        Me.lblJigyoZeigaku2.Name = "lblJigyoZeigaku2"
        Me.lblJigyoZeigaku2.Size = New System.Drawing.Size(112, 22)
        Me.lblJigyoZeigaku2.TabIndex = 0
        lblJigyoZeigaku2.Text = "(　　　の 金 額)"
        JalnorexLine186.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine186.Location = New System.Drawing.Point(0, 412)
        Me.JalnorexLine186.Name = "JalnorexLine186"
        Me.JalnorexLine186.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine186.TabIndex = 0
        Me.JalnorexLine186.TabStop = False
        JalnorexLine185.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine185.Location = New System.Drawing.Point(508, 356)
        Me.JalnorexLine185.Name = "JalnorexLine185"
        Me.JalnorexLine185.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine185.TabIndex = 0
        Me.JalnorexLine185.TabStop = False
        lblTitleDofukenminZei.Appearance.TextHAlignAsString = "Center"
        lblTitleDofukenminZei.Appearance.TextVAlignAsString = "Middle"
        lblTitleDofukenminZei.BackColorInternal = System.Drawing.Color.Transparent
        lblTitleDofukenminZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTitleDofukenminZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTitleDofukenminZei.JustifyFull = True
        Me.lblTitleDofukenminZei.Location = New System.Drawing.Point(516, 332)
        Me.lblTitleDofukenminZei.Name = "lblTitleDofukenminZei"
        Me.lblTitleDofukenminZei.Size = New System.Drawing.Size(304, 22)
        Me.lblTitleDofukenminZei.TabIndex = 0
        lblTitleDofukenminZei.Text = "　　道府県民税　　"
        lblTitleJigyoZei.Appearance.TextHAlignAsString = "Center"
        lblTitleJigyoZei.Appearance.TextVAlignAsString = "Middle"
        lblTitleJigyoZei.BackColorInternal = System.Drawing.Color.Transparent
        lblTitleJigyoZei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTitleJigyoZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTitleJigyoZei.JustifyFull = True
        Me.lblTitleJigyoZei.Location = New System.Drawing.Point(8, 332)
        Me.lblTitleJigyoZei.Name = "lblTitleJigyoZei"
        Me.lblTitleJigyoZei.Size = New System.Drawing.Size(328, 22)
        Me.lblTitleJigyoZei.TabIndex = 0
        lblTitleJigyoZei.Text = "　　事業税　　"
        JalnorexLine184.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine184.Location = New System.Drawing.Point(0, 356)
        Me.JalnorexLine184.Name = "JalnorexLine184"
        Me.JalnorexLine184.Size = New System.Drawing.Size(505, 1)
        Me.JalnorexLine184.TabIndex = 0
        Me.JalnorexLine184.TabStop = False
        lblPlate1.Appearance.TextHAlignAsString = "Center"
        lblPlate1.Appearance.TextVAlignAsString = "Middle"
        lblPlate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(190, Byte), Integer))
        lblPlate1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblPlate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlate1.Location = New System.Drawing.Point(0, -1)
        Me.lblPlate1.Name = "lblPlate1"
        Me.lblPlate1.Size = New System.Drawing.Size(360, 45)
        Me.lblPlate1.TabIndex = 0
        JalnorexLine110.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine110.Location = New System.Drawing.Point(772, 580)
        Me.JalnorexLine110.Name = "JalnorexLine110"
        Me.JalnorexLine110.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine110.TabIndex = 0
        Me.JalnorexLine110.TabStop = False
        lblTsuki.Appearance.TextHAlignAsString = "Center"
        lblTsuki.Appearance.TextVAlignAsString = "Middle"
        lblTsuki.BackColorInternal = System.Drawing.Color.Transparent
        lblTsuki.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTsuki.Location = New System.Drawing.Point(808, 584)
        Me.lblTsuki.Name = "lblTsuki"
        Me.lblTsuki.Size = New System.Drawing.Size(12, 50)
        Me.lblTsuki.TabIndex = 0
        lblTsuki.Text = "月"
        JalnorexLine109.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine109.Location = New System.Drawing.Point(804, 580)
        Me.JalnorexLine109.Name = "JalnorexLine109"
        Me.JalnorexLine109.Size = New System.Drawing.Size(1, 56)
        Me.JalnorexLine109.TabIndex = 0
        Me.JalnorexLine109.TabStop = False
        lblJigyoZeigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblJigyoZeigakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblJigyoZeigakuNo.IsEllipse = True
        Me.lblJigyoZeigakuNo.Location = New System.Drawing.Point(356, 361)
        Me.lblJigyoZeigakuNo.Name = "lblJigyoZeigakuNo"
        Me.lblJigyoZeigakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblJigyoZeigakuNo.TabIndex = 0
        Me.lblJigyoZeigakuNo.TabStop = False
        Me.lblJigyoZeigakuNo.Text = "8"
        Me.lblJigyoZeigakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        JalnorexLine107.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine107.Location = New System.Drawing.Point(508, 692)
        Me.JalnorexLine107.Name = "JalnorexLine107"
        Me.JalnorexLine107.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine107.TabIndex = 0
        Me.JalnorexLine107.TabStop = False
        JalnorexLine106.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine106.Location = New System.Drawing.Point(528, 636)
        Me.JalnorexLine106.Name = "JalnorexLine106"
        Me.JalnorexLine106.Size = New System.Drawing.Size(296, 1)
        Me.JalnorexLine106.TabIndex = 0
        Me.JalnorexLine106.TabStop = False
        Me.txtShuseiJigyozeigaku.BackColor = System.Drawing.Color.White
        Me.txtShuseiJigyozeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShuseiJigyozeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShuseiJigyozeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShuseiJigyozeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShuseiJigyozeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiJigyozeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.HideMode, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiJigyozeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShuseiJigyozeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShuseiJigyozeigaku.Location = New System.Drawing.Point(388, 788)
        Me.txtShuseiJigyozeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShuseiJigyozeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShuseiJigyozeigaku.Name = "txtShuseiJigyozeigaku"
        Me.txtShuseiJigyozeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.MoveToNextControl, GrapeCity.Win.Input.KeyActions.MoveToPreviousControl})
        Me.txtShuseiJigyozeigaku.Size = New System.Drawing.Size(108, 20)
        Me.txtShuseiJigyozeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.HideMode, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShuseiJigyozeigaku.TabIndex = 29
        Me.txtShuseiJigyozeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShuseiJigyozeigaku.Value = Nothing
        lblTominzeiKintowariCalc.Appearance.TextHAlignAsString = "Right"
        lblTominzeiKintowariCalc.Appearance.TextVAlignAsString = "Middle"
        lblTominzeiKintowariCalc.BackColorInternal = System.Drawing.Color.Transparent
        lblTominzeiKintowariCalc.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTominzeiKintowariCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiKintowariCalc.Location = New System.Drawing.Point(536, 668)
        Me.lblTominzeiKintowariCalc.Name = "lblTominzeiKintowariCalc"
        Me.lblTominzeiKintowariCalc.Size = New System.Drawing.Size(140, 22)
        Me.lblTominzeiKintowariCalc.TabIndex = 0
        lblTominzeiKintowariCalc.Text = "円 × ⑤/12"
        lblTominzeiKintowariTsukisu.Appearance.TextVAlignAsString = "Middle"
        lblTominzeiKintowariTsukisu.BackColorInternal = System.Drawing.Color.Transparent
        lblTominzeiKintowariTsukisu.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTominzeiKintowariTsukisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiKintowariTsukisu.Location = New System.Drawing.Point(532, 584)
        Me.lblTominzeiKintowariTsukisu.Name = "lblTominzeiKintowariTsukisu"
        Me.lblTominzeiKintowariTsukisu.Size = New System.Drawing.Size(148, 50)
        Me.lblTominzeiKintowariTsukisu.TabIndex = 0
        lblTominzeiKintowariTsukisu.Text = "算定期間中において事務所等を有していた月数"
        JalnorexLine104.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine104.Location = New System.Drawing.Point(528, 580)
        Me.JalnorexLine104.Name = "JalnorexLine104"
        Me.JalnorexLine104.Size = New System.Drawing.Size(1, 112)
        Me.JalnorexLine104.TabIndex = 0
        Me.JalnorexLine104.TabStop = False
        lblKintoWari.Appearance.TextHAlignAsString = "Center"
        lblKintoWari.Appearance.TextVAlignAsString = "Middle"
        lblKintoWari.BackColorInternal = System.Drawing.Color.Transparent
        lblKintoWari.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblKintoWari.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWari.Location = New System.Drawing.Point(510, 584)
        Me.lblKintoWari.Name = "lblKintoWari"
        Me.lblKintoWari.Size = New System.Drawing.Size(16, 106)
        Me.lblKintoWari.TabIndex = 0
        lblKintoWari.Text = "均" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) &
    Global.Microsoft.VisualBasic.ChrW(10) & "等" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "割" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "額"
        lblTominzeiNoufuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTominzeiNoufuGakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuGakuNo.IsEllipse = True
        Me.lblTominzeiNoufuGakuNo.Location = New System.Drawing.Point(684, 710)
        Me.lblTominzeiNoufuGakuNo.Name = "lblTominzeiNoufuGakuNo"
        Me.lblTominzeiNoufuGakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuGakuNo.TabIndex = 0
        Me.lblTominzeiNoufuGakuNo.TabStop = False
        Me.lblTominzeiNoufuGakuNo.Text = "7"
        Me.lblTominzeiNoufuGakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblTominzeiKintowariKingakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTominzeiKintowariKingakuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiKintowariKingakuNo.IsEllipse = True
        Me.lblTominzeiKintowariKingakuNo.Location = New System.Drawing.Point(684, 654)
        Me.lblTominzeiKintowariKingakuNo.Name = "lblTominzeiKintowariKingakuNo"
        Me.lblTominzeiKintowariKingakuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiKintowariKingakuNo.TabIndex = 0
        Me.lblTominzeiKintowariKingakuNo.TabStop = False
        Me.lblTominzeiKintowariKingakuNo.Text = "6"
        Me.lblTominzeiKintowariKingakuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblTominzeiKintowariTsukisuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTominzeiKintowariTsukisuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiKintowariTsukisuNo.IsEllipse = True
        Me.lblTominzeiKintowariTsukisuNo.Location = New System.Drawing.Point(684, 598)
        Me.lblTominzeiKintowariTsukisuNo.Name = "lblTominzeiKintowariTsukisuNo"
        Me.lblTominzeiKintowariTsukisuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiKintowariTsukisuNo.TabIndex = 0
        Me.lblTominzeiKintowariTsukisuNo.TabStop = False
        Me.lblTominzeiKintowariTsukisuNo.Text = "5"
        Me.lblTominzeiKintowariTsukisuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblTominzeiNoufuHojinzeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTominzeiNoufuHojinzeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiNoufuHojinzeiNo.IsEllipse = True
        Me.lblTominzeiNoufuHojinzeiNo.Location = New System.Drawing.Point(684, 542)
        Me.lblTominzeiNoufuHojinzeiNo.Name = "lblTominzeiNoufuHojinzeiNo"
        Me.lblTominzeiNoufuHojinzeiNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiNoufuHojinzeiNo.TabIndex = 0
        Me.lblTominzeiNoufuHojinzeiNo.TabStop = False
        Me.lblTominzeiNoufuHojinzeiNo.Text = "4"
        Me.lblTominzeiNoufuHojinzeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblTominzeiYoteiShinkokuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblTominzeiYoteiShinkokuNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblTominzeiYoteiShinkokuNo.IsEllipse = True
        Me.lblTominzeiYoteiShinkokuNo.Location = New System.Drawing.Point(684, 430)
        Me.lblTominzeiYoteiShinkokuNo.Name = "lblTominzeiYoteiShinkokuNo"
        Me.lblTominzeiYoteiShinkokuNo.Size = New System.Drawing.Size(20, 20)
        Me.lblTominzeiYoteiShinkokuNo.TabIndex = 0
        Me.lblTominzeiYoteiShinkokuNo.TabStop = False
        Me.lblTominzeiYoteiShinkokuNo.Text = "2"
        Me.lblTominzeiYoteiShinkokuNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        lblTominzeiNoufuHojinzei1.Appearance.TextVAlignAsString = "Middle"
        lblTominzeiNoufuHojinzei1.BackColorInternal = System.Drawing.Color.Transparent
        lblTominzeiNoufuHojinzei1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTominzeiNoufuHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiNoufuHojinzei1.Location = New System.Drawing.Point(516, 528)
        Me.lblTominzeiNoufuHojinzei1.Name = "lblTominzeiNoufuHojinzei1"
        Me.lblTominzeiNoufuHojinzei1.Size = New System.Drawing.Size(160, 28)
        Me.lblTominzeiNoufuHojinzei1.TabIndex = 0
        lblTominzeiNoufuHojinzei1.Text = "この申告により納付すべき法人税割額"
        lblTominzeiShuseiToukiHojinzei.Appearance.TextVAlignAsString = "Middle"
        lblTominzeiShuseiToukiHojinzei.BackColorInternal = System.Drawing.Color.Transparent
        lblTominzeiShuseiToukiHojinzei.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        lblTominzeiShuseiToukiHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTominzeiShuseiToukiHojinzei.Location = New System.Drawing.Point(516, 472)
        Me.lblTominzeiShuseiToukiHojinzei.Name = "lblTominzeiShuseiToukiHojinzei"
        Me.lblTominzeiShuseiToukiHojinzei.Size = New System.Drawing.Size(160, 50)
        Me.lblTominzeiShuseiToukiHojinzei.TabIndex = 0
        lblTominzeiShuseiToukiHojinzei.Text = "この申告が修正申告である場合は既に納付の確定した当期分の法人税割額"
        JalnorexLine72.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine72.Location = New System.Drawing.Point(508, 792)
        Me.JalnorexLine72.Name = "JalnorexLine72"
        Me.JalnorexLine72.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine72.TabIndex = 0
        Me.JalnorexLine72.TabStop = False
        JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Dashed
        Me.JalnorexLine63.Location = New System.Drawing.Point(508, 524)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine63.TabIndex = 0
        Me.JalnorexLine63.TabStop = False
        Me.pnlHtsYoteiDofukenSono2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHojinNozeichiAddress2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShihonWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3FukakachiWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShihonWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3FukakachiWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD1ShihonWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD1FukakachiWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD1ShihonWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD1FukakachiWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine70)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine69)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHeadZenKimatsuShihonGassan)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenKimatsuShihonGassan2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine53)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine68)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHeadZenKimatsuShihonKingaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine52)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine71)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine28)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblBikou)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine66)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine67)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenKimatsuShihonGassan1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenKimatsuShihonKingaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine64)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine60)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine59)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtChoshuYuyoZeiGaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblChoshuYuyoZeiGakuNo)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblChoshuYuyoZeiGaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine75)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine73)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine98)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku18)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku16)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku14)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku12)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku19)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku17)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku15)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku13)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD1ShotokuWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine97)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine99)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShunyuWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShunyuWarigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShunyuWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShunyuWarigaku3)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShunyuWarigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShunyuWarigakuNo)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShihonWarigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShihonWarigaku3)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShihonWarigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShihonWarigakuNo)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3FukakachiWrigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3FukakachiWrigaku3)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3FukakachiWrigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3FukakachiWrigakuNo)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShotokuWarigakuZenTsukisu)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShotokuWarigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShotokuWarigaku3)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShotokuWarigakuNo)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblD3ShotokuWarigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine61)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine58)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine57)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine56)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine55)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine54)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblTitleD3)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine47)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblTitleD2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine46)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine45)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine44)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblTitleD1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine43)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine92)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblNoufuJigyozeigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblShuseiJigyozeigaku2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblChihohouzinTokubetsuzeiTitle)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblNoufuJigyozeigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblTokubetsuzeigaku1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine38)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtJimushoName)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHojinNumber)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHojinNumber)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblKeiriSekininshaFurigana)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtKeiriSekininshaFurigana)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine132)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenkiShisanTotal2)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblHeadZenkiShisanTotal1)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHeadZenkiShisanTotal)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine95)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtKanyoZeirishiTel)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtHeadTel)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtTominzeiYoteiShinkoku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtEltaxTeishutsusakiGuide)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.picEtaxMark)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtTokubetsuzeigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.txtD3ShotokuWarigaku)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine86)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine131)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.JalnorexLine51)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku11)
        Me.pnlHtsYoteiDofukenSono2.Controls.Add(Me.lblYoteiShinkokuZeigaku10)
    End Sub

End Class
