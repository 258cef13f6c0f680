Partial Public Class frmHtsB06x24
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblChoseiKoyoshaKyuyoGakuNo
        '
        Me.lblChoseiKoyoshaKyuyoGakuNo.Location = New System.Drawing.Point(250, 301)
        Me.lblChoseiKoyoshaKyuyoGakuNo.Name = "lblChoseiKoyoshaKyuyoGakuNo"
        Me.lblChoseiKoyoshaKyuyoGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblChoseiKoyoshaKyuyoGakuNo.TabIndex = 2151
        Me.lblChoseiKoyoshaKyuyoGakuNo.Text = "8"
        '
        'lblChoseiKoyoshaKyuyoGakuYen
        '
        Me.lblChoseiKoyoshaKyuyoGakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Appearance = Appearance36
        Me.lblChoseiKoyoshaKyuyoGakuYen.AutoSize = True
        Me.lblChoseiKoyoshaKyuyoGakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoGakuYen.Location = New System.Drawing.Point(387, 304)
        Me.lblChoseiKoyoshaKyuyoGakuYen.Name = "lblChoseiKoyoshaKyuyoGakuYen"
        Me.lblChoseiKoyoshaKyuyoGakuYen.Size = New System.Drawing.Size(21, 17)
        Me.lblChoseiKoyoshaKyuyoGakuYen.TabIndex = 2149
        Me.lblChoseiKoyoshaKyuyoGakuYen.Text = "円"
        '
        'JalnorexLine52
        '
        Me.JalnorexLine52.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine52.Location = New System.Drawing.Point(30, 600)
        Me.JalnorexLine52.Name = "JalnorexLine52"
        Me.JalnorexLine52.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine52.TabIndex = 2148
        Me.JalnorexLine52.TabStop = False
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(30, 750)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine45.TabIndex = 2146
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine46.Location = New System.Drawing.Point(30, 675)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine46.TabIndex = 2145
        Me.JalnorexLine46.TabStop = False
        '
        'linlblKeizokuKoyoshaKyuyoShikyuZokaRate
        '
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(121, 789)
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.Name = "linlblKeizokuKoyoshaKyuyoShikyuZokaRate"
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(30, 1)
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.TabIndex = 2144
        Me.linlblKeizokuKoyoshaKyuyoShikyuZokaRate.TabStop = False
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGaku3
        '
        Appearance37.TextHAlignAsString = "Center"
        Appearance37.TextVAlignAsString = "Top"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Appearance = Appearance37
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(34, 729)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(212, 20)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 2138
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGaku2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Appearance = Appearance38
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(34, 707)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(212, 20)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 2139
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku2.Text = "(11)－(12)"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaGaku1
        '
        Appearance39.TextVAlignAsString = "Bottom"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Appearance = Appearance39
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(34, 679)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(212, 24)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 2140
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaGaku1.Text = "継続雇用者給与等支給増加額"
        '
        'txtKeizokuKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(277, 703)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Name = "txtKeizokuKoyoshaKyuyoShikyuZokaGaku"
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabIndex = 13
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'txtKeizokuKoyoshaHikakuKyuyoShikyuGaku
        '
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Location = New System.Drawing.Point(277, 628)
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Name = "txtKeizokuKoyoshaHikakuKyuyoShikyuGaku"
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.ReadOnly = True
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabIndex = 12
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.TabStop = False
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKeizokuKoyoshaHikakuKyuyoShikyuGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate3
        '
        Appearance40.TextHAlignAsString = "Center"
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Appearance = Appearance40
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Location = New System.Drawing.Point(116, 792)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate3"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Size = New System.Drawing.Size(40, 15)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.TabIndex = 2141
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate3.Text = "(12)"
        '
        'lblKeizokuKoyoshaKyuyoShikyuZokaRate2
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Appearance = Appearance41
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.JustifyPaddingLeft = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.JustifyPaddingRight = 1
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Location = New System.Drawing.Point(116, 775)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Name = "lblKeizokuKoyoshaKyuyoShikyuZokaRate2"
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Size = New System.Drawing.Size(40, 15)
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.TabIndex = 2142
        Me.lblKeizokuKoyoshaKyuyoShikyuZokaRate2.Text = "(13)"
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(0, 225)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine27.TabIndex = 2110
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(30, 450)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine26.TabIndex = 2109
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine25.Location = New System.Drawing.Point(30, 300)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(1, 824)
        Me.JalnorexLine25.TabIndex = 1335
        Me.JalnorexLine25.TabStop = False
        '
        'linKoyoshaKyuyoShikyuZokaRate
        '
        Me.linKoyoshaKyuyoShikyuZokaRate.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.linKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(110, 264)
        Me.linKoyoshaKyuyoShikyuZokaRate.Name = "linKoyoshaKyuyoShikyuZokaRate"
        Me.linKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(30, 1)
        Me.linKoyoshaKyuyoShikyuZokaRate.TabIndex = 1332
        Me.linKoyoshaKyuyoShikyuZokaRate.TabStop = False
        '
        'lblKoyoshaKyuyoShikyuZokaRate1
        '
        Appearance42.TextVAlignAsString = "Bottom"
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Appearance = Appearance42
        Me.lblKoyoshaKyuyoShikyuZokaRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoyoshaKyuyoShikyuZokaRate1.JustifyFull = True
        Me.lblKoyoshaKyuyoShikyuZokaRate1.JustifyPaddingLeft = 1
        Me.lblKoyoshaKyuyoShikyuZokaRate1.JustifyPaddingRight = 1
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Location = New System.Drawing.Point(4, 228)
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Name = "lblKoyoshaKyuyoShikyuZokaRate1"
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Size = New System.Drawing.Size(242, 20)
        Me.lblKoyoshaKyuyoShikyuZokaRate1.TabIndex = 1331
        Me.lblKoyoshaKyuyoShikyuZokaRate1.Text = "雇用者給与等支給増加割合"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku3
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Top"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Appearance = Appearance43
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Location = New System.Drawing.Point(34, 504)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku3"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Size = New System.Drawing.Size(212, 20)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.TabIndex = 1326
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku3.Text = "(マイナスの場合は０)"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku2
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Appearance = Appearance44
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Location = New System.Drawing.Point(34, 484)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku2"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Size = New System.Drawing.Size(212, 20)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.TabIndex = 1327
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku2.Text = "(8)－(9)"
        '
        'lblChoseiKoyoshaKyuyoShikyuZokaGaku1
        '
        Appearance45.TextVAlignAsString = "Bottom"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Appearance = Appearance45
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.JustifyFull = True
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingLeft = 1
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.JustifyPaddingRight = 1
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Location = New System.Drawing.Point(34, 454)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Name = "lblChoseiKoyoshaKyuyoShikyuZokaGaku1"
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Size = New System.Drawing.Size(212, 24)
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.TabIndex = 1328
        Me.lblChoseiKoyoshaKyuyoShikyuZokaGaku1.Text = "調整雇用者給与等支給増加額"
        '
        'lblKeizokuKoyoshaKyuyoShikyuGakuNo
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Appearance = Appearance46
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Location = New System.Drawing.Point(250, 526)
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Name = "lblKeizokuKoyoshaKyuyoShikyuGakuNo"
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.TabIndex = 1325
        Me.lblKeizokuKoyoshaKyuyoShikyuGakuNo.Text = "11"
        '
        'txtChoseiKoyoshaKyuyoShikyuZokaGaku
        '
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Location = New System.Drawing.Point(277, 478)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Name = "txtChoseiKoyoshaKyuyoShikyuZokaGaku"
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.ReadOnly = True
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TabIndex = 10
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TabStop = False
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKoyoshaKyuyoShikyuZokaGaku.Value = Nothing
        '
        'lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Appearance = Appearance47
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Location = New System.Drawing.Point(250, 601)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Name = "lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo"
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Size = New System.Drawing.Size(20, 74)
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.TabIndex = 1323
        Me.lblKeizokuKoyoshaHikakuKyuyoShikyuGakuNo.Text = "12"
        '
        'txtKoyoshaKyuyoShikyuZokaRate
        '
        Me.txtKoyoshaKyuyoShikyuZokaRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKoyoshaKyuyoShikyuZokaRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKoyoshaKyuyoShikyuZokaRate.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtKoyoshaKyuyoShikyuZokaRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoShikyuZokaRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKoyoshaKyuyoShikyuZokaRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKoyoshaKyuyoShikyuZokaRate.Format = New GrapeCity.Win.Input.NumberFormat("##0.00000", "", "", "-", "", "0.00000", "")
        Me.txtKoyoshaKyuyoShikyuZokaRate.Location = New System.Drawing.Point(277, 253)
        Me.txtKoyoshaKyuyoShikyuZokaRate.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 327680})
        Me.txtKoyoshaKyuyoShikyuZokaRate.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147155968})
        Me.txtKoyoshaKyuyoShikyuZokaRate.Name = "txtKoyoshaKyuyoShikyuZokaRate"
        Me.txtKoyoshaKyuyoShikyuZokaRate.ReadOnly = True
        Me.txtKoyoshaKyuyoShikyuZokaRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKoyoshaKyuyoShikyuZokaRate.Size = New System.Drawing.Size(126, 20)
        Me.txtKoyoshaKyuyoShikyuZokaRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtKoyoshaKyuyoShikyuZokaRate.TabIndex = 7
        Me.txtKoyoshaKyuyoShikyuZokaRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKoyoshaKyuyoShikyuZokaRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKoyoshaKyuyoShikyuZokaRate.Value = Nothing
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine70.Location = New System.Drawing.Point(0, 525)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine70.TabIndex = 1321
        Me.JalnorexLine70.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine62.Location = New System.Drawing.Point(30, 375)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(380, 1)
        Me.JalnorexLine62.TabIndex = 1311
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine61
        '
        Me.JalnorexLine61.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine61.Location = New System.Drawing.Point(1, 150)
        Me.JalnorexLine61.Name = "JalnorexLine61"
        Me.JalnorexLine61.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine61.TabIndex = 1310
        Me.JalnorexLine61.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 300)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine37.TabIndex = 1280
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine12.Location = New System.Drawing.Point(1, 75)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(409, 1)
        Me.JalnorexLine12.TabIndex = 1246
        Me.JalnorexLine12.TabStop = False
        '
        'txtShikyuZokaKoyoshaKyuyoZokaGaku
        '
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Location = New System.Drawing.Point(277, 178)
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Name = "txtShikyuZokaKoyoshaKyuyoZokaGaku"
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.ReadOnly = True
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.TabIndex = 6
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.TabStop = False
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShikyuZokaKoyoshaKyuyoZokaGaku.Value = Nothing
        '
        'lblChoseiHikakuKoyoshaKyuyoGaku2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Top"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Appearance = Appearance48
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Location = New System.Drawing.Point(34, 419)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Name = "lblChoseiHikakuKoyoshaKyuyoGaku2"
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Size = New System.Drawing.Size(212, 28)
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.TabIndex = 0
        Me.lblChoseiHikakuKoyoshaKyuyoGaku2.Text = "(別表六(二十四)付表一「12」)"
        '
        'txtChoseiHikakuKoyoshaKyuyoGaku
        '
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EditValueToMinValue
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.[System])
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Location = New System.Drawing.Point(277, 403)
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.Name = "txtChoseiHikakuKoyoshaKyuyoGaku"
        Me.txtChoseiHikakuKoyoshaKyuyoGaku.ReadOnly = True
    End Sub

#End Region

End Class
