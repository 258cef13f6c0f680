Partial Public Class frmHtsB06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtJigyoTekioSetsubiSpecialKojogakuJyohoToki
        '
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Location = New System.Drawing.Point(681, 987)
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Name = "txtJigyoTekioSetsubiSpecialKojogakuJyohoToki"
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Size = New System.Drawing.Size(126, 22)
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.TabIndex = 39
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyoTekioSetsubiSpecialKojogakuJyohoToki.Value = Nothing
        '
        'lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki
        '
        Appearance1.TextVAlignAsString = "Top"
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Appearance = Appearance1
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Location = New System.Drawing.Point(667, 973)
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Name = "lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki"
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.TabIndex = 2291
        Me.lblJigyoTekioSetsubiSpecialKojogakuJyohoTokiSanshosaki.Text = "別表六(二十六)｢21」"
        '
        'txtNinteiKodoJohoSetsubiSpecialKojogakuToki
        '
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 936)
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Name = "txtNinteiKodoJohoSetsubiSpecialKojogakuToki"
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.TabIndex = 36
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKodoJohoSetsubiSpecialKojogakuToki.Value = Nothing
        '
        'lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki
        '
        Appearance2.TextVAlignAsString = "Top"
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Appearance = Appearance2
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 922)
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Name = "lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki"
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.TabIndex = 2289
        Me.lblNinteiKodoJohoSetsubiSpecialKojogakuTokiSanshosaki.Text = "別表六(二十五)｢20」"
        '
        'txtKyuyoSpecialKojogakuToki
        '
        Me.txtKyuyoSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKyuyoSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtKyuyoSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKyuyoSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyuyoSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKyuyoSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyuyoSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyuyoSpecialKojogakuToki.Location = New System.Drawing.Point(681, 885)
        Me.txtKyuyoSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyuyoSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyuyoSpecialKojogakuToki.Name = "txtKyuyoSpecialKojogakuToki"
        Me.txtKyuyoSpecialKojogakuToki.ReadOnly = True
        Me.txtKyuyoSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKyuyoSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKyuyoSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKyuyoSpecialKojogakuToki.TabIndex = 40
        Me.txtKyuyoSpecialKojogakuToki.TabStop = False
        Me.txtKyuyoSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKyuyoSpecialKojogakuToki.Value = Nothing
        '
        'lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki
        '
        Appearance3.TextVAlignAsString = "Top"
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Appearance = Appearance3
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Location = New System.Drawing.Point(667, 871)
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Name = "lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki"
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.TabIndex = 2287
        Me.lblKyuyoSpecialKojogakuTokiSanshosakiSanshosaki.Text = "別表六(二十四)｢39」"
        '
        'txtFukkoSangyoKoyoSpecialKojogakuToki
        '
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Location = New System.Drawing.Point(681, 1446)
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Name = "txtFukkoSangyoKoyoSpecialKojogakuToki"
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.TabIndex = 66
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukkoSangyoKoyoSpecialKojogakuToki.Value = Nothing
        '
        'lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki
        '
        Appearance4.TextVAlignAsString = "Top"
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Appearance = Appearance4
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 1432)
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Name = "lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki"
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.TabIndex = 2284
        Me.lblFukkoSangyoKoyoSpecialKojogakuTokiSanshosaki.Text = "別表六(二十九)｢14｣"
        '
        'txtChushoTokuteiKeieiKojoSpecialKojogakuToki
        '
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Location = New System.Drawing.Point(681, 783)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Name = "txtChushoTokuteiKeieiKojoSpecialKojogakuToki"
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.TabIndex = 2279
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.TabStop = False
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuToki.Value = Nothing
        '
        'lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki
        '
        Appearance5.TextVAlignAsString = "Top"
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Appearance = Appearance5
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 769)
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Name = "lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki"
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.TabIndex = 2278
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuTokiSanshosaki.Text = "別表六(二十三)｢20｣"
        '
        'txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei
        '
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 732)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Name = "txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei"
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.ReadOnly = True
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.TabIndex = 2277
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.TabStop = False
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChushoTokuteiKeieiKojoSpecialKojogakuZenkiKei.Value = Nothing
        '
        'lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki
        '
        Appearance6.TextVAlignAsString = "Top"
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Appearance = Appearance6
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Location = New System.Drawing.Point(667, 718)
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Name = "lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki"
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.TabIndex = 2276
        Me.lblChushoTokuteiKeieiKojoSpecialKojogakuZenkiKeiSanshosaki.Text = "別表六(二十三)｢25｣"
        '
        'txtNinteiKokyoKifuSpecialKojogakuToki
        '
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 681)
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Name = "txtNinteiKokyoKifuSpecialKojogakuToki"
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.TabIndex = 30
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKokyoKifuSpecialKojogakuToki.Value = Nothing
        '
        'lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki
        '
        Appearance7.TextVAlignAsString = "Top"
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Appearance = Appearance7
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 667)
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Name = "lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki"
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.TabIndex = 2273
        Me.lblNinteiKokyoKifuSpecialKojogakuTokiSanshosaki.Text = "別表六(二十二)｢10」"
        '
        'txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki
        '
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Location = New System.Drawing.Point(681, 630)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Name = "txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki"
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.TabIndex = 27
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialToki.Value = Nothing
        '
        'lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki
        '
        Appearance8.TextVAlignAsString = "Top"
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Appearance = Appearance8
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Location = New System.Drawing.Point(667, 616)
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Name = "lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki"
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.TabIndex = 2271
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuSpecialTokiSanshosaki.Text = "別表六(二十一)｢29」"
        '
        'txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki
        '
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Location = New System.Drawing.Point(681, 579)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Name = "txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki"
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.TabIndex = 24
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChiikiKatsuryokuKoyozokaSpecialKojogakuToki.Value = Nothing
        '
        'lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki
        '
        Appearance9.TextVAlignAsString = "Top"
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Appearance = Appearance9
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Location = New System.Drawing.Point(667, 565)
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Name = "lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki"
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.TabIndex = 2269
        Me.lblChiikiKatsuryokuKoyozokaSpecialKojogakuTokiSanshosaki.Text = "別表六(二十一)｢23」"
        '
        'txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki
        '
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Location = New System.Drawing.Point(681, 528)
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki.Name = "txtChiikiKatsuryokuTatemonoShutokuSpecialKojogakuToki"
    End Sub

End Class
