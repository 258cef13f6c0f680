Partial Public Class frmHtsKampuSeikyu
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtSashihikiHojinZeigaku
        '
        Me.txtSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiHojinZeigaku.Location = New System.Drawing.Point(441, 762)
        Me.txtSashihikiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiHojinZeigaku.Name = "txtSashihikiHojinZeigaku"
        Me.txtSashihikiHojinZeigaku.ReadOnly = True
        Me.txtSashihikiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiHojinZeigaku.TabIndex = 0
        Me.txtSashihikiHojinZeigaku.TabStop = False
        Me.txtSashihikiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiHojinZeigaku.Value = Nothing
        '
        'txtKampuKingaku
        '
        Me.txtKampuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKampuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKampuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKampuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKampuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKampuKingaku.Location = New System.Drawing.Point(441, 786)
        Me.txtKampuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKampuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKampuKingaku.Name = "txtKampuKingaku"
        Me.txtKampuKingaku.ReadOnly = True
        Me.txtKampuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKampuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKampuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKampuKingaku.TabIndex = 0
        Me.txtKampuKingaku.TabStop = False
        Me.txtKampuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKampuKingaku.Value = Nothing
        '
        'txtKiKampuZeigaku
        '
        Me.txtKiKampuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKampuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKiKampuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKampuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKampuZeigaku.Location = New System.Drawing.Point(441, 738)
        Me.txtKiKampuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKampuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKampuZeigaku.Name = "txtKiKampuZeigaku"
        Me.txtKiKampuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKiKampuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKampuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKampuZeigaku.TabIndex = 25
        Me.txtKiKampuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKiKampuZeigaku.Value = Nothing
        '
        'txtHojinZeigaku
        '
        Me.txtHojinZeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtHojinZeigaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHojinZeigaku.Location = New System.Drawing.Point(441, 714)
        Me.txtHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinZeigaku.Name = "txtHojinZeigaku"
        Me.txtHojinZeigaku.ReadOnly = True
        Me.txtHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeigaku.TabIndex = 0
        Me.txtHojinZeigaku.TabStop = False
        Me.txtHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinZeigaku.Value = Nothing
        '
        'txtLeaseTorimodoshiZeigaku
        '
        Me.txtLeaseTorimodoshiZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtLeaseTorimodoshiZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLeaseTorimodoshiZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtLeaseTorimodoshiZeigaku.Location = New System.Drawing.Point(441, 690)
        Me.txtLeaseTorimodoshiZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtLeaseTorimodoshiZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtLeaseTorimodoshiZeigaku.Name = "txtLeaseTorimodoshiZeigaku"
        Me.txtLeaseTorimodoshiZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtLeaseTorimodoshiZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtLeaseTorimodoshiZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtLeaseTorimodoshiZeigaku.TabIndex = 24
        Me.txtLeaseTorimodoshiZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtLeaseTorimodoshiZeigaku.Value = Nothing
        '
        'txtTochiJotoZeigaku
        '
        Me.txtTochiJotoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTochiJotoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtTochiJotoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTochiJotoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTochiJotoZeigaku.Location = New System.Drawing.Point(441, 666)
        Me.txtTochiJotoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTochiJotoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTochiJotoZeigaku.Name = "txtTochiJotoZeigaku"
        Me.txtTochiJotoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTochiJotoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtTochiJotoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTochiJotoZeigaku.TabIndex = 23
        Me.txtTochiJotoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtTochiJotoZeigaku.Value = Nothing
        '
        'txtKakuteiHojinZeigaku
        '
        Me.txtKakuteiHojinZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKakuteiHojinZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKakuteiHojinZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakuteiHojinZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKakuteiHojinZeigaku.Location = New System.Drawing.Point(441, 570)
        Me.txtKakuteiHojinZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKakuteiHojinZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKakuteiHojinZeigaku.Name = "txtKakuteiHojinZeigaku"
        Me.txtKakuteiHojinZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKakuteiHojinZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKakuteiHojinZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKakuteiHojinZeigaku.TabIndex = 19
        Me.txtKakuteiHojinZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKakuteiHojinZeigaku.Value = Nothing
        '
        'txtKasoKeiriKojoZeigaku
        '
        Me.txtKasoKeiriKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKasoKeiriKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasoKeiriKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKasoKeiriKojoZeigaku.Location = New System.Drawing.Point(441, 594)
        Me.txtKasoKeiriKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasoKeiriKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasoKeiriKojoZeigaku.Name = "txtKasoKeiriKojoZeigaku"
        Me.txtKasoKeiriKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasoKeiriKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKasoKeiriKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKasoKeiriKojoZeigaku.TabIndex = 20
        Me.txtKasoKeiriKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKasoKeiriKojoZeigaku.Value = Nothing
        '
        'txtKojoZeigaku
        '
        Me.txtKojoZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKojoZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoZeigaku.Location = New System.Drawing.Point(441, 618)
        Me.txtKojoZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoZeigaku.Name = "txtKojoZeigaku"
        Me.txtKojoZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKojoZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoZeigaku.TabIndex = 21
        Me.txtKojoZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKojoZeigaku.Value = Nothing
        '
        'txtShitoHitokuZeigaku
        '
        Me.txtShitoHitokuZeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShitoHitokuZeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtShitoHitokuZeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShitoHitokuZeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShitoHitokuZeigaku.Location = New System.Drawing.Point(441, 642)
        Me.txtShitoHitokuZeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShitoHitokuZeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShitoHitokuZeigaku.Name = "txtShitoHitokuZeigaku"
        Me.txtShitoHitokuZeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShitoHitokuZeigaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShitoHitokuZeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShitoHitokuZeigaku.TabIndex = 22
        Me.txtShitoHitokuZeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShitoHitokuZeigaku.Value = Nothing
        '
        'txtSashihikiShotokuKingaku
        '
        Me.txtSashihikiShotokuKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtSashihikiShotokuKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiShotokuKingaku.Location = New System.Drawing.Point(441, 546)
        Me.txtSashihikiShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiShotokuKingaku.Name = "txtSashihikiShotokuKingaku"
        Me.txtSashihikiShotokuKingaku.ReadOnly = True
        Me.txtSashihikiShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtSashihikiShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiShotokuKingaku.TabIndex = 0
        Me.txtSashihikiShotokuKingaku.TabStop = False
        Me.txtSashihikiShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSashihikiShotokuKingaku.Value = Nothing
        '
        'txtKiKurimodoshiKingaku
        '
        Me.txtKiKurimodoshiKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKiKurimodoshiKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKiKurimodoshiKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKiKurimodoshiKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKiKurimodoshiKingaku.Location = New System.Drawing.Point(441, 522)
        Me.txtKiKurimodoshiKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKiKurimodoshiKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKiKurimodoshiKingaku.Name = "txtKiKurimodoshiKingaku"
        Me.txtKiKurimodoshiKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKiKurimodoshiKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKiKurimodoshiKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKiKurimodoshiKingaku.TabIndex = 18
        Me.txtKiKurimodoshiKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKiKurimodoshiKingaku.Value = Nothing
        '
        'txtShotokuKingaku
        '
        Me.txtShotokuKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShotokuKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtShotokuKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShotokuKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShotokuKingaku.Location = New System.Drawing.Point(441, 499)
        Me.txtShotokuKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShotokuKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShotokuKingaku.Name = "txtShotokuKingaku"
        Me.txtShotokuKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShotokuKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtShotokuKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtShotokuKingaku.TabIndex = 17
        Me.txtShotokuKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShotokuKingaku.Value = Nothing
        '
        'txtKessonKingaku
        '
        Me.txtKessonKingaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKingaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKessonKingaku.ClearAction = GrapeCity.Win.Input.ClearAction.[Default]
        Me.txtKessonKingaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKessonKingaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonKingaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKessonKingaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKessonKingaku.Location = New System.Drawing.Point(441, 450)
        Me.txtKessonKingaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKessonKingaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKessonKingaku.Name = "txtKessonKingaku"
        Me.txtKessonKingaku.ReadOnly = True
        Me.txtKessonKingaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKessonKingaku.Size = New System.Drawing.Size(126, 20)
        Me.txtKessonKingaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKessonKingaku.TabIndex = 0
        Me.txtKessonKingaku.TabStop = False
        Me.txtKessonKingaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtKessonKingaku.Value = Nothing
        '
        'lblKampuKingaku
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKampuKingaku.Appearance = Appearance1
        Me.lblKampuKingaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKampuKingaku.JustifyFull = True
        Me.lblKampuKingaku.Location = New System.Drawing.Point(8, 789)
        Me.lblKampuKingaku.Name = "lblKampuKingaku"
        Me.lblKampuKingaku.Size = New System.Drawing.Size(344, 15)
        Me.lblKampuKingaku.TabIndex = 0
        Me.lblKampuKingaku.Text = "還 付 金 額(14×2／5)"
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine39.Location = New System.Drawing.Point(2, 808)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(806, 1)
        Me.JalnorexLine39.TabIndex = 0
        Me.JalnorexLine39.TabStop = False
        '
        'lblKoban15
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKoban15.Appearance = Appearance2
        Me.lblKoban15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKoban15.Location = New System.Drawing.Point(364, 788)
        Me.lblKoban15.Name = "lblKoban15"
        Me.lblKoban15.Size = New System.Drawing.Size(24, 16)
        Me.lblKoban15.TabIndex = 0
        Me.lblKoban15.Text = "15"
        '
        'lblSashihikiHojinZeigaku
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSashihikiHojinZeigaku.Appearance = Appearance3
        Me.lblSashihikiHojinZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiHojinZeigaku.JustifyFull = True
        Me.lblSashihikiHojinZeigaku.Location = New System.Drawing.Point(67, 765)
        Me.lblSashihikiHojinZeigaku.Name = "lblSashihikiHojinZeigaku"
        Me.lblSashihikiHojinZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblSashihikiHojinZeigaku.TabIndex = 0
        Me.lblSashihikiHojinZeigaku.Text = "差引法人税額( 1 2 － 1 3 )"
        '
        'lblKiKampuZeigaku
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKiKampuZeigaku.Appearance = Appearance4
        Me.lblKiKampuZeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKiKampuZeigaku.JustifyFull = True
        Me.lblKiKampuZeigaku.Location = New System.Drawing.Point(67, 741)
        Me.lblKiKampuZeigaku.Name = "lblKiKampuZeigaku"
        Me.lblKiKampuZeigaku.Size = New System.Drawing.Size(287, 15)
        Me.lblKiKampuZeigaku.TabIndex = 0
        Me.lblKiKampuZeigaku.Text = "既に欠損金の繰戻しにより還付を受けた法人税額"
    End Sub

End Class
