Imports Jalnorex.Pap05.Framework

Partial Class frmHtsB06x06
	Inherits frmHtsTreePageBase

    '''<summary>
    '''Handles the Control's layout.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance97 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance98 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance99 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance100 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance101 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance102 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance103 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance104 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance105 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance106 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance107 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance109 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance110 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance111 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance112 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance113 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChushoKikaishutokuToki
        '
        Me.lblChushoKikaishutokuToki.Text = "当期分"
        '
        'lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki
        '
        appearance97.TextVAlignAsString = "Top"
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Appearance = appearance97
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Location = New System.Drawing.Point(351, 310)
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Name = "lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki"
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Size = New System.Drawing.Size(110, 15)
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.TabIndex = 0
        Me.lblOkinawaKikaishutokuKojoKanogakuTokiSanhosaki.Text = "別表六(十六)｢16」"
        '
        'lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki
        '
        appearance98.TextVAlignAsString = "Top"
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Appearance = appearance98
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Location = New System.Drawing.Point(351, 259)
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Name = "lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki"
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Size = New System.Drawing.Size(145, 15)
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.TabIndex = 0
        Me.lblOkinawaKikaishutokuKojoKanogakuZenkiKeiSanhosaki.Text = "別表六(六)付表｢1の⑧」"
        '
        'lblChushoKikaishutokuZenkiKei
        '
        appearance99.TextHAlignAsString = "Center"
        appearance99.TextVAlignAsString = "Middle"
        Me.lblChushoKikaishutokuZenkiKei.Appearance = appearance99
        Me.lblChushoKikaishutokuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuZenkiKei.JustifyFull = True
        Me.lblChushoKikaishutokuZenkiKei.JustifyPaddingLeft = 2
        Me.lblChushoKikaishutokuZenkiKei.JustifyPaddingRight = 2
        Me.lblChushoKikaishutokuZenkiKei.Location = New System.Drawing.Point(247, 154)
        Me.lblChushoKikaishutokuZenkiKei.Name = "lblChushoKikaishutokuZenkiKei"
        Me.lblChushoKikaishutokuZenkiKei.Size = New System.Drawing.Size(80, 48)
        Me.lblChushoKikaishutokuZenkiKei.TabIndex = 0
        Me.lblChushoKikaishutokuZenkiKei.Text = "前期繰越分計"
        '
        'lblChushoKikaishutokuZenkiKeiNo
        '
        appearance100.TextHAlignAsString = "Center"
        appearance100.TextVAlignAsString = "Middle"
        Me.lblChushoKikaishutokuZenkiKeiNo.Appearance = appearance100
        Me.lblChushoKikaishutokuZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuZenkiKeiNo.Location = New System.Drawing.Point(329, 154)
        Me.lblChushoKikaishutokuZenkiKeiNo.Name = "lblChushoKikaishutokuZenkiKeiNo"
        Me.lblChushoKikaishutokuZenkiKeiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblChushoKikaishutokuZenkiKeiNo.TabIndex = 0
        Me.lblChushoKikaishutokuZenkiKeiNo.Text = "④"
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine70.Location = New System.Drawing.Point(1, 408)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine70.TabIndex = 0
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine53
        '
        Me.JalnorexLine53.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine53.Location = New System.Drawing.Point(245, 204)
        Me.JalnorexLine53.Name = "JalnorexLine53"
        Me.JalnorexLine53.Size = New System.Drawing.Size(577, 1)
        Me.JalnorexLine53.TabIndex = 0
        Me.JalnorexLine53.TabStop = False
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine48.Location = New System.Drawing.Point(1, 153)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine48.TabIndex = 0
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine46.Location = New System.Drawing.Point(1, 102)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine37.Location = New System.Drawing.Point(2, 51)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine37.TabIndex = 0
        Me.JalnorexLine37.TabStop = False
        '
        'lblShikenkenkyuhiTokiNo
        '
        appearance101.TextHAlignAsString = "Center"
        appearance101.TextVAlignAsString = "Middle"
        Me.lblShikenkenkyuhiTokiNo.Appearance = appearance101
        Me.lblShikenkenkyuhiTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShikenkenkyuhiTokiNo.Location = New System.Drawing.Point(329, 2)
        Me.lblShikenkenkyuhiTokiNo.Name = "lblShikenkenkyuhiTokiNo"
        Me.lblShikenkenkyuhiTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblShikenkenkyuhiTokiNo.TabIndex = 0
        Me.lblShikenkenkyuhiTokiNo.Text = "①"
        '
        'lblYen4
        '
        appearance102.TextHAlignAsString = "Center"
        appearance102.TextVAlignAsString = "Middle"
        Me.lblYen4.Appearance = appearance102
        Me.lblYen4.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen4.Location = New System.Drawing.Point(646, 3)
        Me.lblYen4.Name = "lblYen4"
        Me.lblYen4.Size = New System.Drawing.Size(18, 18)
        Me.lblYen4.TabIndex = 0
        Me.lblYen4.Text = "円"
        '
        'lblYen3
        '
        appearance103.TextHAlignAsString = "Center"
        appearance103.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = appearance103
        Me.lblYen3.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(488, 3)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(18, 18)
        Me.lblYen3.TabIndex = 0
        Me.lblYen3.Text = "円"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.縦実線
        Me.JalnorexLine18.Location = New System.Drawing.Point(507, 0)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 1479)
        Me.JalnorexLine18.TabIndex = 0
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.LineType = Framework.UI.JalnorexLine.LineTypes.縦実線
        Me.JalnorexLine28.LineWidth = 2
        Me.JalnorexLine28.Location = New System.Drawing.Point(822, 0)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(2, 1479)
        Me.JalnorexLine28.TabIndex = 0
        Me.JalnorexLine28.TabStop = False
        '
        'txtChushoKikaishutokuChokaKoseigakuToki
        '
        Me.txtChushoKikaishutokuChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtChushoKikaishutokuChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Location = New System.Drawing.Point(523, 222)
        Me.txtChushoKikaishutokuChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Name = "txtChushoKikaishutokuChokaKoseigakuToki"
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Shortcuts.Add(New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement, GrapeCity.Win.Input.KeyActions.IncrementByFactor, GrapeCity.Win.Input.KeyActions.DecrementByFactor, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous}))
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuChokaKoseigakuToki.TabIndex = 5
        Me.txtChushoKikaishutokuChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChushoKikaishutokuChokaKoseigakuToki.Value = Nothing
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine56.Location = New System.Drawing.Point(1, 255)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine56.TabIndex = 0
        Me.JalnorexLine56.TabStop = False
        '
        'txtChushoKikaishutokuKojoKanogakuZenkiKei
        '
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 171)
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Name = "txtChushoKikaishutokuKojoKanogakuZenkiKei"
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Shortcuts.Add(New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement, GrapeCity.Win.Input.KeyActions.IncrementByFactor, GrapeCity.Win.Input.KeyActions.DecrementByFactor, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous}))
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.TabIndex = 13
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtChushoKikaishutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblChushoKikaishutokuKojoKanogakuTokiSanshosaki
        '
        appearance104.TextVAlignAsString = "Top"
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Appearance = appearance104
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 208)
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Name = "lblChushoKikaishutokuKojoKanogakuTokiSanshosaki"
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(110, 15)
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.TabIndex = 0
        Me.lblChushoKikaishutokuKojoKanogakuTokiSanshosaki.Text = "別表六(十五)｢14」"
        '
        'lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki
        '
        appearance105.TextVAlignAsString = "Top"
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Appearance = appearance105
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(351, 157)
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Name = "lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki"
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(145, 15)
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.TabIndex = 0
        Me.lblChushoKikaishutokuKojoKanogakuZenkiKeiSanshosaki.Text = "別表六(六)付表｢1の③」"
        '
        'YenUnitLabel5
        '
        appearance106.TextHAlignAsString = "Center"
        appearance106.TextVAlignAsString = "Middle"
        Me.YenUnitLabel5.Appearance = appearance106
        Me.YenUnitLabel5.BackColorInternal = System.Drawing.Color.Transparent
        Me.YenUnitLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.YenUnitLabel5.Location = New System.Drawing.Point(804, 3)
        Me.YenUnitLabel5.Name = "lblYen5"
        Me.YenUnitLabel5.Size = New System.Drawing.Size(18, 18)
        Me.YenUnitLabel5.TabIndex = 2238
        Me.YenUnitLabel5.Text = "円"
        '
        'txtTotalChokaKoseigaku
        '
        Me.txtTotalChokaKoseigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChokaKoseigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalChokaKoseigaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTotalChokaKoseigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalChokaKoseigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalChokaKoseigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalChokaKoseigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChokaKoseigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChokaKoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalChokaKoseigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalChokaKoseigaku.Location = New System.Drawing.Point(523, 17)
        Me.txtTotalChokaKoseigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalChokaKoseigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalChokaKoseigaku.Name = "txtTotalChokaKoseigaku"
        Me.txtTotalChokaKoseigaku.ReadOnly = True
        Me.txtTotalChokaKoseigaku.Shortcuts.Add(New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement, GrapeCity.Win.Input.KeyActions.IncrementByFactor, GrapeCity.Win.Input.KeyActions.DecrementByFactor, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous}))
        Me.txtTotalChokaKoseigaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTotalChokaKoseigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalChokaKoseigaku.TabIndex = 68
        Me.txtTotalChokaKoseigaku.TabStop = False
        Me.txtTotalChokaKoseigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalChokaKoseigaku.Value = Nothing
        '
        'txtTotalKojoKanogaku
        '
        Me.txtTotalKojoKanogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoKanogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKojoKanogaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTotalKojoKanogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKojoKanogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTotalKojoKanogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKojoKanogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoKanogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKojoKanogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTotalKojoKanogaku.Location = New System.Drawing.Point(365, 17)
        Me.txtTotalKojoKanogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKojoKanogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKojoKanogaku.Name = "txtTotalKojoKanogaku"
        Me.txtTotalKojoKanogaku.ReadOnly = True
        Me.txtTotalKojoKanogaku.Shortcuts.Add(New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement, GrapeCity.Win.Input.KeyActions.IncrementByFactor, GrapeCity.Win.Input.KeyActions.DecrementByFactor, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous}))
        Me.txtTotalKojoKanogaku.Size = New System.Drawing.Size(126, 22)
        Me.txtTotalKojoKanogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKojoKanogaku.TabIndex = 67
        Me.txtTotalKojoKanogaku.TabStop = False
        Me.txtTotalKojoKanogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTotalKojoKanogaku.Value = Nothing
        '
        'lblTotalChokaKoseigaku
        '
        appearance107.TextVAlignAsString = "Middle"
        Me.lblTotalChokaKoseigaku.Appearance = appearance107
        Me.lblTotalChokaKoseigaku.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTotalChokaKoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalChokaKoseigaku.Location = New System.Drawing.Point(509, 3)
        Me.lblTotalChokaKoseigaku.Name = "lblTotalChokaKoseigaku"
        Me.lblTotalChokaKoseigaku.Size = New System.Drawing.Size(26, 12)
        Me.lblTotalChokaKoseigaku.TabIndex = 0
        Me.lblTotalChokaKoseigaku.Text = "(6)"
        '
        'lblTotal
        '
        appearance108.TextVAlignAsString = "Middle"
        Me.lblTotal.Appearance = appearance108
        Me.lblTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.JustifyFull = True
        Me.lblTotal.JustifyPaddingLeft = 120
        Me.lblTotal.JustifyPaddingRight = 120
        Me.lblTotal.Location = New System.Drawing.Point(2, 6)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(344, 36)
        Me.lblTotal.TabIndex = 0
        Me.lblTotal.Text = "合計"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine80.TabIndex = 0
        Me.JalnorexLine80.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine10.LineWidth = 2
        Me.JalnorexLine10.Location = New System.Drawing.Point(0, 46)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(824, 2)
        Me.JalnorexLine10.TabIndex = 0
        Me.JalnorexLine10.TabStop = False
        '
        'lblZenkiKurikoshiChokaKoseigakuNo
        '
        appearance109.TextHAlignAsString = "Center"
        appearance109.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Appearance = appearance109
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Location = New System.Drawing.Point(510, 195)
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Name = "lblZenkiKurikoshiChokaKoseigakuNo"
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Size = New System.Drawing.Size(153, 16)
        Me.lblZenkiKurikoshiChokaKoseigakuNo.TabIndex = 0
        Me.lblZenkiKurikoshiChokaKoseigakuNo.Text = "8"
        '
        'lblZenkiKurikoshiTokiKojoKanogakuNo
        '
        appearance110.TextHAlignAsString = "Center"
        appearance110.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Appearance = appearance110
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Location = New System.Drawing.Point(352, 195)
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Name = "lblZenkiKurikoshiTokiKojoKanogakuNo"
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Size = New System.Drawing.Size(153, 16)
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.TabIndex = 0
        Me.lblZenkiKurikoshiTokiKojoKanogakuNo.Text = "7"
        '
        'lblZenkiKurikoshiChokaKoseigaku
        '
        appearance111.TextHAlignAsString = "Center"
        appearance111.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiChokaKoseigaku.Appearance = appearance111
        Me.lblZenkiKurikoshiChokaKoseigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiChokaKoseigaku.JustifyFull = True
        Me.lblZenkiKurikoshiChokaKoseigaku.JustifyPaddingLeft = 5
        Me.lblZenkiKurikoshiChokaKoseigaku.JustifyPaddingRight = 5
        Me.lblZenkiKurikoshiChokaKoseigaku.Location = New System.Drawing.Point(510, 175)
        Me.lblZenkiKurikoshiChokaKoseigaku.Name = "lblZenkiKurikoshiChokaKoseigaku"
        Me.lblZenkiKurikoshiChokaKoseigaku.Size = New System.Drawing.Size(153, 18)
        Me.lblZenkiKurikoshiChokaKoseigaku.TabIndex = 0
        Me.lblZenkiKurikoshiChokaKoseigaku.Text = "調整前法人税額超過構成額"
        '
        'lblZenkiKurikoshiTokiKojoKanogaku
        '
        appearance112.TextHAlignAsString = "Center"
        appearance112.TextVAlignAsString = "Middle"
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Appearance = appearance112
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiKurikoshiTokiKojoKanogaku.JustifyPaddingLeft = 5
        Me.lblZenkiKurikoshiTokiKojoKanogaku.JustifyPaddingRight = 5
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Location = New System.Drawing.Point(352, 175)
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Name = "lblZenkiKurikoshiTokiKojoKanogaku"
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Size = New System.Drawing.Size(153, 18)
        Me.lblZenkiKurikoshiTokiKojoKanogaku.TabIndex = 0
        Me.lblZenkiKurikoshiTokiKojoKanogaku.Text = "当期税額控除可能額"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine17.Location = New System.Drawing.Point(349, 193)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(473, 1)
        Me.JalnorexLine17.TabIndex = 0
        Me.JalnorexLine17.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.横実線
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 209)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(822, 1)
        Me.JalnorexLine15.TabIndex = 0
        Me.JalnorexLine15.TabStop = False
        '
        'lblTekiyoTokubetsuKojoSeido
        '
        appearance113.TextVAlignAsString = "Middle"
        Me.lblTekiyoTokubetsuKojoSeido.Appearance = appearance113
        Me.lblTekiyoTokubetsuKojoSeido.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTekiyoTokubetsuKojoSeido.JustifyFull = True
        Me.lblTekiyoTokubetsuKojoSeido.JustifyPaddingLeft = 30
        Me.lblTekiyoTokubetsuKojoSeido.JustifyPaddingRight = 30
        Me.lblTekiyoTokubetsuKojoSeido.Location = New System.Drawing.Point(2, 175)
        Me.lblTekiyoTokubetsuKojoSeido.Name = "lblTekiyoTokubetsuKojoSeido"
        Me.lblTekiyoTokubetsuKojoSeido.Size = New System.Drawing.Size(326, 32)
        Me.lblTekiyoTokubetsuKojoSeido.TabIndex = 0
        Me.lblTekiyoTokubetsuKojoSeido.Text = "適用を受ける各特別控除制度"
        '
        'txtHojinzeigakuChokagaku
        '
        Me.txtHojinzeigakuChokagaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeigakuChokagaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeigakuChokagaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtHojinzeigakuChokagaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeigakuChokagaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeigakuChokagaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeigakuChokagaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinzeigakuChokagaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeigakuChokagaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinzeigakuChokagaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinzeigakuChokagaku.Location = New System.Drawing.Point(665, 119)
        Me.txtHojinzeigakuChokagaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeigakuChokagaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeigakuChokagaku.Name = "txtHojinzeigakuChokagaku"
        Me.txtHojinzeigakuChokagaku.ReadOnly = True
        Me.txtHojinzeigakuChokagaku.Shortcuts.Add(New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Increment, GrapeCity.Win.Input.KeyActions.Decrement, GrapeCity.Win.Input.KeyActions.IncrementByFactor, GrapeCity.Win.Input.KeyActions.DecrementByFactor, GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions.Previous}))
        Me.txtHojinzeigakuChokagaku.Size = New System.Drawing.Size(126, 22)
        Me.txtHojinzeigakuChokagaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeigakuChokagaku.TabIndex = 4
        Me.txtHojinzeigakuChokagaku.TabStop = False
        Me.txtHojinzeigakuChokagaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinzeigakuChokagaku.Value = Nothing
        '
        'txtTokubetsuKojogaku
        '
        Me.txtTokubetsuKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKojogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokubetsuKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.DefaultValue
        Me.txtTokubetsuKojogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokubetsuKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokubetsuKojogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokubetsuKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtTokubetsuKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokubetsuKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
