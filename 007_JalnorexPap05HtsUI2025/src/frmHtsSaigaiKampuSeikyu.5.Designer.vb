Partial Class frmHtsSaigaiKampuSeikyu
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        '
        'lblShotoku3
        '
        Me.lblShotoku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku3.Location = New System.Drawing.Point(8, 665)
        Me.lblShotoku3.Name = "lblShotoku3"
        Me.lblShotoku3.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku3.TabIndex = 0
        Me.lblShotoku3.Text = "の所得金"
        '
        'lblShotoku2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblShotoku2.Appearance = Appearance1
        Me.lblShotoku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShotoku2.Location = New System.Drawing.Point(8, 649)
        Me.lblShotoku2.Name = "lblShotoku2"
        Me.lblShotoku2.Size = New System.Drawing.Size(56, 15)
        Me.lblShotoku2.TabIndex = 0
        Me.lblShotoku2.Text = "事業年度"
        '
        'lblKesson3
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKesson3.Appearance = Appearance2
        Me.lblKesson3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson3.Location = New System.Drawing.Point(8, 575)
        Me.lblKesson3.Name = "lblKesson3"
        Me.lblKesson3.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson3.TabIndex = 0
        Me.lblKesson3.Text = "の災害損　"
        '
        'lblKesson2
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKesson2.Appearance = Appearance3
        Me.lblKesson2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKesson2.Location = New System.Drawing.Point(8, 560)
        Me.lblKesson2.Name = "lblKesson2"
        Me.lblKesson2.Size = New System.Drawing.Size(56, 15)
        Me.lblKesson2.TabIndex = 0
        Me.lblKesson2.Text = "事業年度"
        '
        'txtShinkokushoDate
        '
        Me.txtShinkokushoDate.ButtonWidth = 10
        Me.txtShinkokushoDate.Day = 0
        Me.txtShinkokushoDate.DefaultValue = New Date(CType(0, Long))
        Me.txtShinkokushoDate.Era = "令和"
        Me.txtShinkokushoDate.EraNumber = 5
        Me.txtShinkokushoDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtShinkokushoDate.EraSetting = True
        Me.txtShinkokushoDate.Location = New System.Drawing.Point(648, 941)
        Me.txtShinkokushoDate.Month = 0
        Me.txtShinkokushoDate.Name = "txtShinkokushoDate"
        Me.txtShinkokushoDate.Size = New System.Drawing.Size(112, 20)
        Me.txtShinkokushoDate.TabIndex = 26
        Me.txtShinkokushoDate.Value = New Date(CType(0, Long))
        Me.txtShinkokushoDate.Year = 0
        '
        'lblShinkokushoDate
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblShinkokushoDate.Appearance = Appearance4
        Me.lblShinkokushoDate.JustifyFull = True
        Me.lblShinkokushoDate.Location = New System.Drawing.Point(410, 943)
        Me.lblShinkokushoDate.Name = "lblShinkokushoDate"
        Me.lblShinkokushoDate.Size = New System.Drawing.Size(182, 16)
        Me.lblShinkokushoDate.TabIndex = 0
        Me.lblShinkokushoDate.Text = "確定申告書等提出年月日"
        '
        'txtLimitDate
        '
        Me.txtLimitDate.ButtonWidth = 10
        Me.txtLimitDate.Day = 0
        Me.txtLimitDate.DefaultValue = New Date(CType(0, Long))
        Me.txtLimitDate.Era = "令和"
        Me.txtLimitDate.EraNumber = 5
        Me.txtLimitDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtLimitDate.EraSetting = True
        Me.txtLimitDate.Location = New System.Drawing.Point(200, 941)
        Me.txtLimitDate.Month = 0
        Me.txtLimitDate.Name = "txtLimitDate"
        Me.txtLimitDate.Size = New System.Drawing.Size(112, 20)
        Me.txtLimitDate.TabIndex = 25
        Me.txtLimitDate.Value = New Date(CType(0, Long))
        Me.txtLimitDate.Year = 0
        '
        'lblLimitDate
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblLimitDate.Appearance = Appearance5
        Me.lblLimitDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLimitDate.JustifyFull = True
        Me.lblLimitDate.Location = New System.Drawing.Point(8, 943)
        Me.lblLimitDate.Name = "lblLimitDate"
        Me.lblLimitDate.Size = New System.Drawing.Size(98, 16)
        Me.lblLimitDate.TabIndex = 0
        Me.lblLimitDate.Text = "請求期限"
        '
        'JalnorexLine77
        '
        Me.JalnorexLine77.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine77.Location = New System.Drawing.Point(2, 962)
        Me.JalnorexLine77.Name = "JalnorexLine77"
        Me.JalnorexLine77.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine77.TabIndex = 0
        Me.JalnorexLine77.TabStop = False
        '
        'txtKiKampuZeigaku
        '
        Me.txtKiKampuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKampuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKiKampuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKampuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.Location = New System.Drawing.Point(441, 868)
        Me.txtKiKampuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKampuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKampuZeigaku.Name = "txtKiKampuZeigaku"
        Me.txtKiKampuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKiKampuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKampuZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.TabIndex = 24
        Me.txtKiKampuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKiKampuZeigaku.Value = Nothing
        '
        'txtTochiJotoZeigaku
        '
        Me.txtTochiJotoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtTochiJotoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.Location = New System.Drawing.Point(441, 796)
        Me.txtTochiJotoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZeigaku.Name = "txtTochiJotoZeigaku"
        Me.txtTochiJotoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtTochiJotoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTochiJotoZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.TabIndex = 22
        Me.txtTochiJotoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTochiJotoZeigaku.Value = Nothing
        '
        'txtLeaseTorimodoshiZeigaku
        '
        Me.txtLeaseTorimodoshiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtLeaseTorimodoshiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLeaseTorimodoshiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(441, 820)
        Me.txtLeaseTorimodoshiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtLeaseTorimodoshiZeigaku.Name = "txtLeaseTorimodoshiZeigaku"
        Me.txtLeaseTorimodoshiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtLeaseTorimodoshiZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.TabIndex = 23
        Me.txtLeaseTorimodoshiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtLeaseTorimodoshiZeigaku.Value = Nothing
        '
        'txtKakuteiHojinZeigaku
        '
        Me.txtKakuteiHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKakuteiHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.Location = New System.Drawing.Point(441, 700)
        Me.txtKakuteiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiHojinZeigaku.Name = "txtKakuteiHojinZeigaku"
        Me.txtKakuteiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKakuteiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKakuteiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.TabIndex = 18
        Me.txtKakuteiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKakuteiHojinZeigaku.Value = Nothing
        '
        'txtKasoKeiriKojoZeigaku
        '
        Me.txtKasoKeiriKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKasoKeiriKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(441, 724)
        Me.txtKasoKeiriKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriKojoZeigaku.Name = "txtKasoKeiriKojoZeigaku"
        Me.txtKasoKeiriKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKasoKeiriKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.TabIndex = 19
        Me.txtKasoKeiriKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasoKeiriKojoZeigaku.Value = Nothing
        '
        'txtKojoZeigaku
        '
        Me.txtKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.Location = New System.Drawing.Point(441, 748)
        Me.txtKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoZeigaku.Name = "txtKojoZeigaku"
        Me.txtKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.TabIndex = 20
        Me.txtKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoZeigaku.Value = Nothing
        '
        'txtShitoHitokuZeigaku
        '
        Me.txtShitoHitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShitoHitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.Location = New System.Drawing.Point(441, 772)
        Me.txtShitoHitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuZeigaku.Name = "txtShitoHitokuZeigaku"
        Me.txtShitoHitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShitoHitokuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShitoHitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.TabIndex = 21
        Me.txtShitoHitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShitoHitokuZeigaku.Value = Nothing
        '
        'txtKiKurimodoshiKingaku
        '
        Me.txtKiKurimodoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKurimodoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtKiKurimodoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKurimodoshiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.Location = New System.Drawing.Point(441, 652)
        Me.txtKiKurimodoshiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKurimodoshiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKurimodoshiKingaku.Name = "txtKiKurimodoshiKingaku"
        Me.txtKiKurimodoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtKiKurimodoshiKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKurimodoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.TabIndex = 17
        Me.txtKiKurimodoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKiKurimodoshiKingaku.Value = Nothing
        '
        'txtShotokuKingaku
        '
        Me.txtShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearAll
        Me.txtShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.Location = New System.Drawing.Point(441, 628)
        Me.txtShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingaku.Name = "txtShotokuKingaku"
        Me.txtShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.Right, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.TabIndex = 16
        Me.txtShotokuKingaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuKingaku.Value = Nothing
        '
        'lblKampuKingaku
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKampuKingaku.Appearance = Appearance6
        Me.lblKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKingaku.JustifyFull = True
        Me.lblKampuKingaku.Location = New System.Drawing.Point(8, 919)
        Me.lblKampuKingaku.Name = "lblKampuKingaku"
        Me.lblKampuKingaku.Size = New System.Drawing.Size(344, 16)
        Me.lblKampuKingaku.TabIndex = 0
        Me.lblKampuKingaku.Text = "還 付 金 額(14×2／5)"
        '
        'JalnorexLine78
        '
        Me.JalnorexLine78.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Yoko
        Me.JalnorexLine78.Location = New System.Drawing.Point(2, 938)
        Me.JalnorexLine78.Name = "JalnorexLine78"
        Me.JalnorexLine78.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine78.TabIndex = 0
        Me.JalnorexLine78.TabStop = False
        '
        'lblKoban15
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblKoban15.Appearance = Appearance7
        Me.lblKoban15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban15.Location = New System.Drawing.Point(364, 919)
        Me.lblKoban15.Name = "lblKoban15"
        Me.lblKoban15.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban15.TabIndex = 0
        Me.lblKoban15.Text = "15"
        '
        'lblSashihikiHojinZeigaku
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeigaku.Appearance = Appearance8
        Me.lblSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeigaku.JustifyFull = True
        Me.lblSashihikiHojinZeigaku.Location = New System.Drawing.Point(67, 896)
        Me.lblSashihikiHojinZeigaku.Name = "lblSashihikiHojinZeigaku"
        Me.lblSashihikiHojinZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblSashihikiHojinZeigaku.TabIndex = 0
        Me.lblSashihikiHojinZeigaku.Text = "差引法人税額( 1 2 － 1 3 )"
        '
        'lblKiKampuZeigaku
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblKiKampuZeigaku.Appearance = Appearance9
        Me.lblKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        Me.lblKiKampuZeigaku.JustifyFull = True
        Me.lblKiKampuZeigaku.Location = New System.Drawing.Point(67, 872)
        Me.lblKiKampuZeigaku.Name = "lblKiKampuZeigaku"
        Me.lblKiKampuZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblKiKampuZeigaku.TabIndex = 0
        Me.lblKiKampuZeigaku.Text = "既に災害損失又は欠損金の繰戻しにより還付を受けた法人税額"
        '
        'lblHojinZeigaku
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblHojinZeigaku.Appearance = Appearance10
        Me.lblHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinZeigaku.JustifyFull = True
        Me.lblHojinZeigaku.Location = New System.Drawing.Point(67, 848)
        Me.lblHojinZeigaku.Name = "lblHojinZeigaku"
        Me.lblHojinZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblHojinZeigaku.TabIndex = 0
        Me.lblHojinZeigaku.Text = "法人税額(6＋7＋8－9－10－11)"
        '
        'lblTochiJotoZeigaku
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTochiJotoZeigaku.Appearance = Appearance11
        Me.lblTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTochiJotoZeigaku.JustifyFull = True
        Me.lblTochiJotoZeigaku.Location = New System.Drawing.Point(67, 800)
        Me.lblTochiJotoZeigaku.Name = "lblTochiJotoZeigaku"
        Me.lblTochiJotoZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblTochiJotoZeigaku.TabIndex = 0
        Me.lblTochiJotoZeigaku.Text = "課税土地譲渡利益金額に対する税額"
        '
        'lblShitoHitokuZeigaku
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblShitoHitokuZeigaku.Appearance = Appearance12
        Me.lblShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShitoHitokuZeigaku.JustifyFull = True
        Me.lblShitoHitokuZeigaku.Location = New System.Drawing.Point(67, 774)
        Me.lblShitoHitokuZeigaku.Name = "lblShitoHitokuZeigaku"
        Me.lblShitoHitokuZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblShitoHitokuZeigaku.TabIndex = 0
        Me.lblShitoHitokuZeigaku.Text = "使途秘匿金額に対する税額"
        '
        'lblKojoZeigaku
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKojoZeigaku.Appearance = Appearance13
        Me.lblKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoZeigaku.JustifyFull = True
        Me.lblKojoZeigaku.Location = New System.Drawing.Point(67, 751)
        Me.lblKojoZeigaku.Name = "lblKojoZeigaku"
        Me.lblKojoZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblKojoZeigaku.TabIndex = 0
        Me.lblKojoZeigaku.Text = "控除税額"
        '
        'lblKasoKeiriKojoZeigaku
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblKasoKeiriKojoZeigaku.Appearance = Appearance14
        Me.lblKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasoKeiriKojoZeigaku.JustifyFull = True
        Me.lblKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(67, 727)
        Me.lblKasoKeiriKojoZeigaku.Name = "lblKasoKeiriKojoZeigaku"
        Me.lblKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblKasoKeiriKojoZeigaku.TabIndex = 0
        Me.lblKasoKeiriKojoZeigaku.Text = "仮装経理に基づく過大申告の更正に伴う控除法人税額"
        '
        'lblKakuteiHojinZeigaku
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKakuteiHojinZeigaku.Appearance = Appearance15
        Me.lblKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKakuteiHojinZeigaku.JustifyFull = True
        Me.lblKakuteiHojinZeigaku.Location = New System.Drawing.Point(67, 703)
        Me.lblKakuteiHojinZeigaku.Name = "lblKakuteiHojinZeigaku"
        Me.lblKakuteiHojinZeigaku.Size = New System.Drawing.Size(287, 16)
        Me.lblKakuteiHojinZeigaku.TabIndex = 0
        Me.lblKakuteiHojinZeigaku.Text = "納付の確定した法人税額"
        '
        'lblKoban14
        '
        Appearance16.TextHAlignAsString = "Center"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKoban14.Appearance = Appearance16
        Me.lblKoban14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban14.Location = New System.Drawing.Point(364, 896)
        Me.lblKoban14.Name = "lblKoban14"
        Me.lblKoban14.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban14.TabIndex = 0
        Me.lblKoban14.Text = "14"
        '
        'lblKoban13
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKoban13.Appearance = Appearance17
        Me.lblKoban13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban13.Location = New System.Drawing.Point(364, 872)
        Me.lblKoban13.Name = "lblKoban13"
    End Sub

End Class
