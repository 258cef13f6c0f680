Partial Public Class frmHtsKampuSeikyu_2
    Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナーで生成されたコード "

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        Dim AllowInfo2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim AllowInfo26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKojoZeigaku
        '
        Me.txtKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.TabIndex = 21
        Me.txtKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoZeigaku.Value = Nothing
        '
        'txtShitoHitokuZeigaku
        '
        Me.txtShitoHitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShitoHitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.Location = New System.Drawing.Point(441, 686)
        Me.txtShitoHitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuZeigaku.Name = "txtShitoHitokuZeigaku"
        Me.txtShitoHitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShitoHitokuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShitoHitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.TabIndex = 22
        Me.txtShitoHitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShitoHitokuZeigaku.Value = Nothing
        '
        'txtSashihikiShotokuKingaku
        '
        Me.txtSashihikiShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtSashihikiShotokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.Location = New System.Drawing.Point(441, 578)
        Me.txtSashihikiShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiShotokuKingaku.Name = "txtSashihikiShotokuKingaku"
        Me.txtSashihikiShotokuKingaku.ReadOnly = True
        Me.txtSashihikiShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.TabIndex = 0
        Me.txtSashihikiShotokuKingaku.TabStop = False
        Me.txtSashihikiShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiShotokuKingaku.Value = Nothing
        '
        'txtKiKurimodoshiKingaku
        '
        Me.txtKiKurimodoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKurimodoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKiKurimodoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKurimodoshiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.Location = New System.Drawing.Point(441, 554)
        Me.txtKiKurimodoshiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKurimodoshiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKurimodoshiKingaku.Name = "txtKiKurimodoshiKingaku"
        Me.txtKiKurimodoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKiKurimodoshiKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKurimodoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.TabIndex = 18
        Me.txtKiKurimodoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKiKurimodoshiKingaku.Value = Nothing
        '
        'txtShotokuKingaku
        '
        Me.txtShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.Location = New System.Drawing.Point(441, 531)
        Me.txtShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingaku.Name = "txtShotokuKingaku"
        Me.txtShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.TabIndex = 17
        Me.txtShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShotokuKingaku.Value = Nothing
        '
        'txtKessonKingaku
        '
        Me.txtKessonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKessonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonKingaku.Location = New System.Drawing.Point(441, 482)
        Me.txtKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKingaku.Name = "txtKessonKingaku"
        Me.txtKessonKingaku.ReadOnly = True
        Me.txtKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Automatic, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku.TabIndex = 0
        Me.txtKessonKingaku.TabStop = False
        Me.txtKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKessonKingaku.Value = Nothing
        '
        'lblKampuKingaku
        '
        AllowInfo2.TextHAlignAsString = "Center"
        AllowInfo2.TextVAlignAsString = "Middle"
        Me.lblKampuKingaku.Appearance = AllowInfo2
        Me.lblKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKingaku.JustifyFull = True
        Me.lblKampuKingaku.Location = New System.Drawing.Point(8, 832)
        Me.lblKampuKingaku.Name = "lblKampuKingaku"
        Me.lblKampuKingaku.Size = New System.Drawing.Size(344, 15)
        Me.lblKampuKingaku.TabIndex = 0
        Me.lblKampuKingaku.Text = "還 付 金 額(14×2／5)"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 851)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine39.TabIndex = 0
        Me.JalnorexLine39.TabStop = False
        '
        'lblKoban15
        '
        AllowInfo3.TextHAlignAsString = "Center"
        AllowInfo3.TextVAlignAsString = "Middle"
        Me.lblKoban15.Appearance = AllowInfo3
        Me.lblKoban15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban15.Location = New System.Drawing.Point(364, 832)
        Me.lblKoban15.Name = "lblKoban15"
        Me.lblKoban15.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban15.TabIndex = 0
        Me.lblKoban15.Text = "15"
        '
        'lblSashihikiHojinZeigaku
        '
        AllowInfo4.TextHAlignAsString = "Center"
        AllowInfo4.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeigaku.Appearance = AllowInfo4
        Me.lblSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeigaku.JustifyFull = True
        Me.lblSashihikiHojinZeigaku.Location = New System.Drawing.Point(67, 808)
        Me.lblSashihikiHojinZeigaku.Name = "lblSashihikiHojinZeigaku"
        Me.lblSashihikiHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblSashihikiHojinZeigaku.TabIndex = 0
        Me.lblSashihikiHojinZeigaku.Text = "差引法人税額( 1 2 － 1 3 )"
        '
        'lblKiKampuZeigaku
        '
        AllowInfo5.TextHAlignAsString = "Center"
        AllowInfo5.TextVAlignAsString = "Middle"
        Me.lblKiKampuZeigaku.Appearance = AllowInfo5
        Me.lblKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKampuZeigaku.JustifyFull = True
        Me.lblKiKampuZeigaku.Location = New System.Drawing.Point(67, 784)
        Me.lblKiKampuZeigaku.Name = "lblKiKampuZeigaku"
        Me.lblKiKampuZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKiKampuZeigaku.TabIndex = 0
        Me.lblKiKampuZeigaku.Text = "既に欠損金の繰戻しにより還付を受けた法人税額"
        '
        'lblHojinZeigaku
        '
        AllowInfo6.TextHAlignAsString = "Center"
        AllowInfo6.TextVAlignAsString = "Middle"
        Me.lblHojinZeigaku.Appearance = AllowInfo6
        Me.lblHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeigaku.JustifyFull = True
        Me.lblHojinZeigaku.Location = New System.Drawing.Point(67, 760)
        Me.lblHojinZeigaku.Name = "lblHojinZeigaku"
        Me.lblHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblHojinZeigaku.TabIndex = 0
        Me.lblHojinZeigaku.Text = "法人税額(6＋7＋8－9－10－11)"
        '
        'lblTochiJotoZeigaku
        '
        AllowInfo7.TextHAlignAsString = "Center"
        AllowInfo7.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZeigaku.Appearance = AllowInfo7
        Me.lblTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiJotoZeigaku.JustifyFull = True
        Me.lblTochiJotoZeigaku.Location = New System.Drawing.Point(67, 712)
        Me.lblTochiJotoZeigaku.Name = "lblTochiJotoZeigaku"
        Me.lblTochiJotoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblTochiJotoZeigaku.TabIndex = 0
        Me.lblTochiJotoZeigaku.Text = "課税土地譲渡利益金額に対する税額"
        '
        'lblShitoHitokuZeigaku
        '
        AllowInfo8.TextHAlignAsString = "Center"
        AllowInfo8.TextVAlignAsString = "Middle"
        Me.lblShitoHitokuZeigaku.Appearance = AllowInfo8
        Me.lblShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuZeigaku.JustifyFull = True
        Me.lblShitoHitokuZeigaku.Location = New System.Drawing.Point(67, 688)
        Me.lblShitoHitokuZeigaku.Name = "lblShitoHitokuZeigaku"
        Me.lblShitoHitokuZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblShitoHitokuZeigaku.TabIndex = 0
        Me.lblShitoHitokuZeigaku.Text = "使途秘匿金額に対する税額"
        '
        'lblKojoZeigaku
        '
        AllowInfo9.TextHAlignAsString = "Center"
        AllowInfo9.TextVAlignAsString = "Middle"
        Me.lblKojoZeigaku.Appearance = AllowInfo9
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.JustifyFull = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(67, 665)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKojoZeigaku.TabIndex = 0
        Me.lblKojoZeigaku.Text = "控除税額"
        '
        'lblKasoKeiriKojoZeigaku
        '
        AllowInfo10.TextHAlignAsString = "Center"
        AllowInfo10.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZeigaku.Appearance = AllowInfo10
        Me.lblKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZeigaku.JustifyFull = True
        Me.lblKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(67, 634)
        Me.lblKasoKeiriKojoZeigaku.Name = "lblKasoKeiriKojoZeigaku"
        Me.lblKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKasoKeiriKojoZeigaku.TabIndex = 0
        Me.lblKasoKeiriKojoZeigaku.Text = "仮装経理に基づく過大申告の更正に伴う控除法人税額"
        '
        'lblKakuteiHojinZeigaku
        '
        AllowInfo11.TextHAlignAsString = "Center"
        AllowInfo11.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZeigaku.Appearance = AllowInfo11
        Me.lblKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZeigaku.JustifyFull = True
        Me.lblKakuteiHojinZeigaku.Location = New System.Drawing.Point(67, 605)
        Me.lblKakuteiHojinZeigaku.Name = "lblKakuteiHojinZeigaku"
        Me.lblKakuteiHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKakuteiHojinZeigaku.TabIndex = 0
        Me.lblKakuteiHojinZeigaku.Text = "納付の確定した法人税額"
        '
        'lblKoban14
        '
        AllowInfo12.TextHAlignAsString = "Center"
        AllowInfo12.TextVAlignAsString = "Middle"
        Me.lblKoban14.Appearance = AllowInfo12
        Me.lblKoban14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban14.Location = New System.Drawing.Point(364, 808)
        Me.lblKoban14.Name = "lblKoban14"
        Me.lblKoban14.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban14.TabIndex = 0
        Me.lblKoban14.Text = "14"
        '
        'lblKoban13
        '
        AllowInfo13.TextHAlignAsString = "Center"
        AllowInfo13.TextVAlignAsString = "Middle"
        Me.lblKoban13.Appearance = AllowInfo13
        Me.lblKoban13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban13.Location = New System.Drawing.Point(364, 784)
        Me.lblKoban13.Name = "lblKoban13"
        Me.lblKoban13.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban13.TabIndex = 0
        Me.lblKoban13.Text = "13"
        '
        'lblKoban12
        '
        AllowInfo14.TextHAlignAsString = "Center"
        AllowInfo14.TextVAlignAsString = "Middle"
        Me.lblKoban12.Appearance = AllowInfo14
        Me.lblKoban12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban12.Location = New System.Drawing.Point(364, 760)
        Me.lblKoban12.Name = "lblKoban12"
        Me.lblKoban12.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban12.TabIndex = 0
        Me.lblKoban12.Text = "12"
        '
        'lblKoban11
        '
        AllowInfo15.TextHAlignAsString = "Center"
        AllowInfo15.TextVAlignAsString = "Middle"
        Me.lblKoban11.Appearance = AllowInfo15
        Me.lblKoban11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban11.Location = New System.Drawing.Point(364, 737)
        Me.lblKoban11.Name = "lblKoban11"
        Me.lblKoban11.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban11.TabIndex = 0
        Me.lblKoban11.Text = "11"
        '
        'lblKoban10
        '
        AllowInfo16.TextHAlignAsString = "Center"
        AllowInfo16.TextVAlignAsString = "Middle"
        Me.lblKoban10.Appearance = AllowInfo16
        Me.lblKoban10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban10.Location = New System.Drawing.Point(364, 713)
        Me.lblKoban10.Name = "lblKoban10"
        Me.lblKoban10.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban10.TabIndex = 0
        Me.lblKoban10.Text = "10"
        '
        'lblKoban9
        '
        AllowInfo17.TextHAlignAsString = "Center"
        AllowInfo17.TextVAlignAsString = "Middle"
        Me.lblKoban9.Appearance = AllowInfo17
        Me.lblKoban9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban9.Location = New System.Drawing.Point(368, 689)
        Me.lblKoban9.Name = "lblKoban9"
        Me.lblKoban9.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban9.TabIndex = 0
        Me.lblKoban9.Text = "9"
        '
        'lblKoban8
        '
        AllowInfo18.TextHAlignAsString = "Center"
        AllowInfo18.TextVAlignAsString = "Middle"
        Me.lblKoban8.Appearance = AllowInfo18
        Me.lblKoban8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban8.Location = New System.Drawing.Point(368, 664)
        Me.lblKoban8.Name = "lblKoban8"
        Me.lblKoban8.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban8.TabIndex = 0
        Me.lblKoban8.Text = "8"
        '
        'lblKoban7
        '
        AllowInfo19.TextHAlignAsString = "Center"
        AllowInfo19.TextVAlignAsString = "Middle"
        Me.lblKoban7.Appearance = AllowInfo19
        Me.lblKoban7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban7.Location = New System.Drawing.Point(368, 636)
        Me.lblKoban7.Name = "lblKoban7"
        Me.lblKoban7.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban7.TabIndex = 0
        Me.lblKoban7.Text = "7"
        '
        'lblKoban6
        '
        AllowInfo20.TextHAlignAsString = "Center"
        AllowInfo20.TextVAlignAsString = "Middle"
        Me.lblKoban6.Appearance = AllowInfo20
        Me.lblKoban6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban6.Location = New System.Drawing.Point(368, 604)
        Me.lblKoban6.Name = "lblKoban6"
        Me.lblKoban6.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban6.TabIndex = 0
        Me.lblKoban6.Text = "6"
        '
        'JalnorexLine38
        '
        Me.JalnorexLine38.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine38.Location = New System.Drawing.Point(2, 828)
        Me.JalnorexLine38.Name = "JalnorexLine38"
        Me.JalnorexLine38.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine38.TabIndex = 0
        Me.JalnorexLine38.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine34.Location = New System.Drawing.Point(64, 804)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine34.TabIndex = 0
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine35.Location = New System.Drawing.Point(64, 780)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine35.TabIndex = 0
        Me.JalnorexLine35.TabStop = False
        '
        'JalnorexLine36
        '
        Me.JalnorexLine36.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine36.Location = New System.Drawing.Point(64, 756)
        Me.JalnorexLine36.Name = "JalnorexLine36"
        Me.JalnorexLine36.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine36.TabIndex = 0
        Me.JalnorexLine36.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(64, 732)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine37.TabIndex = 0
        Me.JalnorexLine37.TabStop = False
        '
        'lblHojinZei1
        '
        AllowInfo21.TextVAlignAsString = "Middle"
        Me.lblHojinZei1.Appearance = AllowInfo21
        Me.lblHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZei1.Location = New System.Drawing.Point(8, 685)
        Me.lblHojinZei1.Name = "lblHojinZei1"
        Me.lblHojinZei1.Size = New System.Drawing.Size(56, 15)
        Me.lblHojinZei1.TabIndex = 0
        Me.lblHojinZei1.Text = "還付所得"
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(64, 708)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine33.TabIndex = 0
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(64, 683)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine32.TabIndex = 0
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(64, 659)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine31.TabIndex = 0
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine30.Location = New System.Drawing.Point(64, 624)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine30.TabIndex = 0
        Me.JalnorexLine30.TabStop = False
        '
        'lblSashihikiShotokuKingaku
        '
        AllowInfo22.TextHAlignAsString = "Center"
        AllowInfo22.TextVAlignAsString = "Middle"
        Me.lblSashihikiShotokuKingaku.Appearance = AllowInfo22
        Me.lblSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiShotokuKingaku.JustifyFull = True
        Me.lblSashihikiShotokuKingaku.Location = New System.Drawing.Point(67, 581)
        Me.lblSashihikiShotokuKingaku.Name = "lblSashihikiShotokuKingaku"
        Me.lblSashihikiShotokuKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblSashihikiShotokuKingaku.TabIndex = 0
        Me.lblSashihikiShotokuKingaku.Text = "差引所得金額（ 3 － 4 ）"
        '
        'lblKiKurimodoshiKingaku
        '
        AllowInfo23.TextHAlignAsString = "Center"
        AllowInfo23.TextVAlignAsString = "Middle"
        Me.lblKiKurimodoshiKingaku.Appearance = AllowInfo23
        Me.lblKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKurimodoshiKingaku.JustifyFull = True
        Me.lblKiKurimodoshiKingaku.Location = New System.Drawing.Point(67, 557)
        Me.lblKiKurimodoshiKingaku.Name = "lblKiKurimodoshiKingaku"
        Me.lblKiKurimodoshiKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKiKurimodoshiKingaku.TabIndex = 0
        Me.lblKiKurimodoshiKingaku.Text = "既に欠損金の繰戻しを行った金額"
        '
        'lblShotokuKingaku
        '
        AllowInfo24.TextHAlignAsString = "Center"
        AllowInfo24.TextVAlignAsString = "Middle"
        Me.lblShotokuKingaku.Appearance = AllowInfo24
        Me.lblShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotokuKingaku.JustifyFull = True
        Me.lblShotokuKingaku.Location = New System.Drawing.Point(67, 534)
        Me.lblShotokuKingaku.Name = "lblShotokuKingaku"
        Me.lblShotokuKingaku.Size = New System.Drawing.Size(287, 15)
        Me.lblShotokuKingaku.TabIndex = 0
        Me.lblShotokuKingaku.Text = "所得金額"
        '
        'lblKoban5
        '
        AllowInfo25.TextHAlignAsString = "Center"
        AllowInfo25.TextVAlignAsString = "Middle"
        Me.lblKoban5.Appearance = AllowInfo25
        Me.lblKoban5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban5.Location = New System.Drawing.Point(368, 580)
        Me.lblKoban5.Name = "lblKoban5"
        Me.lblKoban5.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban5.TabIndex = 0
        Me.lblKoban5.Text = "5"
        '
        'lblKoban4
        '
        AllowInfo26.TextHAlignAsString = "Center"
        AllowInfo26.TextVAlignAsString = "Middle"
        Me.lblKoban4.Appearance = AllowInfo26
        Me.lblKoban4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban4.Location = New System.Drawing.Point(368, 556)
        Me.lblKoban4.Name = "lblKoban4"
        Me.lblKoban4.Size = New System.Drawing.Size(16, 16)
        Me.lblKoban4.TabIndex = 0
        Me.lblKoban4.Text = "4"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(64, 576)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(744, 1)
        Me.JalnorexLine29.TabIndex = 0

    End Sub

#End Region

End Class
