Partial Public Class frmHtsB07x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKaifukuKoteiGaku
        '
        Me.txtKaifukuKoteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaifukuKoteiGaku.Name = "txtKaifukuKoteiGaku"
        Me.txtKaifukuKoteiGaku.ReadOnly = True
        Me.txtKaifukuKoteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaifukuKoteiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKaifukuKoteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaifukuKoteiGaku.TabIndex = 22
        Me.txtKaifukuKoteiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaifukuKoteiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaifukuKoteiGaku.Value = Nothing
        '
        'txtMesshitsuKoteiGaku
        '
        Me.txtMesshitsuKoteiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMesshitsuKoteiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMesshitsuKoteiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtMesshitsuKoteiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMesshitsuKoteiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuKoteiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMesshitsuKoteiGaku.Location = New System.Drawing.Point(512, 905)
        Me.txtMesshitsuKoteiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMesshitsuKoteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMesshitsuKoteiGaku.Name = "txtMesshitsuKoteiGaku"
        Me.txtMesshitsuKoteiGaku.ReadOnly = True
        Me.txtMesshitsuKoteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMesshitsuKoteiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtMesshitsuKoteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuKoteiGaku.TabIndex = 19
        Me.txtMesshitsuKoteiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMesshitsuKoteiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMesshitsuKoteiGaku.Value = Nothing
        '
        'txtHasseiKakudaiBoshiTanaoroshiGaku
        '
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Location = New System.Drawing.Point(344, 983)
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Name = "txtHasseiKakudaiBoshiTanaoroshiGaku"
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.ReadOnly = True
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.TabIndex = 24
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHasseiKakudaiBoshiTanaoroshiGaku.Value = Nothing
        '
        'txtKaifukuTanaoroshiGaku
        '
        Me.txtKaifukuTanaoroshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKaifukuTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaifukuTanaoroshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtKaifukuTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaifukuTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaifukuTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKaifukuTanaoroshiGaku.Location = New System.Drawing.Point(344, 943)
        Me.txtKaifukuTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaifukuTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaifukuTanaoroshiGaku.Name = "txtKaifukuTanaoroshiGaku"
        Me.txtKaifukuTanaoroshiGaku.ReadOnly = True
        Me.txtKaifukuTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKaifukuTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKaifukuTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaifukuTanaoroshiGaku.TabIndex = 21
        Me.txtKaifukuTanaoroshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaifukuTanaoroshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaifukuTanaoroshiGaku.Value = Nothing
        '
        'txtMesshitsuTanaoroshiGaku
        '
        Me.txtMesshitsuTanaoroshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtMesshitsuTanaoroshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMesshitsuTanaoroshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtMesshitsuTanaoroshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMesshitsuTanaoroshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuTanaoroshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMesshitsuTanaoroshiGaku.Location = New System.Drawing.Point(344, 905)
        Me.txtMesshitsuTanaoroshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMesshitsuTanaoroshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMesshitsuTanaoroshiGaku.Name = "txtMesshitsuTanaoroshiGaku"
        Me.txtMesshitsuTanaoroshiGaku.ReadOnly = True
        Me.txtMesshitsuTanaoroshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtMesshitsuTanaoroshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtMesshitsuTanaoroshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMesshitsuTanaoroshiGaku.TabIndex = 18
        Me.txtMesshitsuTanaoroshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtMesshitsuTanaoroshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMesshitsuTanaoroshiGaku.Value = Nothing
        '
        'txtKurikoshiKojoSonshitsuTotal
        '
        Me.txtKurikoshiKojoSonshitsuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiKojoSonshitsuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKurikoshiKojoSonshitsuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtKurikoshiKojoSonshitsuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKurikoshiKojoSonshitsuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKurikoshiKojoSonshitsuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKurikoshiKojoSonshitsuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKurikoshiKojoSonshitsuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKojoSonshitsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKurikoshiKojoSonshitsuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKurikoshiKojoSonshitsuTotal.Location = New System.Drawing.Point(681, 1263)
        Me.txtKurikoshiKojoSonshitsuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKurikoshiKojoSonshitsuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKurikoshiKojoSonshitsuTotal.Name = "txtKurikoshiKojoSonshitsuTotal"
        Me.txtKurikoshiKojoSonshitsuTotal.ReadOnly = True
        Me.txtKurikoshiKojoSonshitsuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKurikoshiKojoSonshitsuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKurikoshiKojoSonshitsuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKurikoshiKojoSonshitsuTotal.TabIndex = 41
        Me.txtKurikoshiKojoSonshitsuTotal.TabStop = False
        Me.txtKurikoshiKojoSonshitsuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKurikoshiKojoSonshitsuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKurikoshiKojoSonshitsuTotal.Value = Nothing
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical2
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(824, 0)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 1295)
        Me.JalnorexLine3.TabIndex = 98
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.White
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Cross
        Me.JalnorexLine20.Location = New System.Drawing.Point(657, 125)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(167, 39)
        Me.JalnorexLine20.TabIndex = 128
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical2
        Me.JalnorexLine18.Location = New System.Drawing.Point(489, 765)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 528)
        Me.JalnorexLine18.TabIndex = 123
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizon1
        Me.JalnorexLine35.Location = New System.Drawing.Point(321, 838)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine35.TabIndex = 122
        Me.JalnorexLine35.TabStop = False
        '
        'lblSaigaiShisan2_2
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSaigaiShisan2_2.Appearance = Appearance1
        Me.lblSaigaiShisan2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSaigaiShisan2_2.JustifyFull = True
        Me.lblSaigaiShisan2_2.Location = New System.Drawing.Point(489, 824)
        Me.lblSaigaiShisan2_2.Name = "lblSaigaiShisan2_2"
        Me.lblSaigaiShisan2_2.Size = New System.Drawing.Size(168, 16)
        Me.lblSaigaiShisan2_2.TabIndex = 62
        Me.lblSaigaiShisan2_2.Text = "(固定資産に準ずる繰延資産を含む。)"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical2
        Me.JalnorexLine11.Location = New System.Drawing.Point(656, 521)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine11.TabIndex = 101
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical2
        Me.JalnorexLine10.Location = New System.Drawing.Point(488, 521)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(1, 204)
        Me.JalnorexLine10.TabIndex = 100
        Me.JalnorexLine10.TabStop = False
        '
        'txtTokiSaigaiKurimodoshiGaku
        '
        Me.txtTokiSaigaiKurimodoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiSaigaiKurimodoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSaigaiKurimodoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtTokiSaigaiKurimodoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSaigaiKurimodoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSaigaiKurimodoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiSaigaiKurimodoshiGaku.Location = New System.Drawing.Point(512, 658)
        Me.txtTokiSaigaiKurimodoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSaigaiKurimodoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSaigaiKurimodoshiGaku.Name = "txtTokiSaigaiKurimodoshiGaku"
        Me.txtTokiSaigaiKurimodoshiGaku.ReadOnly = True
        Me.txtTokiSaigaiKurimodoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSaigaiKurimodoshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiSaigaiKurimodoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSaigaiKurimodoshiGaku.TabIndex = 12
        Me.txtTokiSaigaiKurimodoshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiSaigaiKurimodoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiSaigaiKurimodoshiGaku.Value = Nothing
        '
        'txtTokiAoiroKurimodoshiGaku
        '
        Me.txtTokiAoiroKurimodoshiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiAoiroKurimodoshiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiAoiroKurimodoshiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtTokiAoiroKurimodoshiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiAoiroKurimodoshiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiAoiroKurimodoshiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiAoiroKurimodoshiGaku.Location = New System.Drawing.Point(512, 615)
        Me.txtTokiAoiroKurimodoshiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiAoiroKurimodoshiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiAoiroKurimodoshiGaku.Name = "txtTokiAoiroKurimodoshiGaku"
        Me.txtTokiAoiroKurimodoshiGaku.ReadOnly = True
        Me.txtTokiAoiroKurimodoshiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiAoiroKurimodoshiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiAoiroKurimodoshiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiAoiroKurimodoshiGaku.TabIndex = 9
        Me.txtTokiAoiroKurimodoshiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiAoiroKurimodoshiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiAoiroKurimodoshiGaku.Value = Nothing
        '
        'txtSaigaiStopDate
        '
        Me.txtSaigaiStopDate.ButtonWidth = 10
        Me.txtSaigaiStopDate.Day = 0
        Me.txtSaigaiStopDate.DefaultValue = New Date(CType(0, Long))
        Me.txtSaigaiStopDate.Era = "令和"
        Me.txtSaigaiStopDate.EraNumber = 5
        Me.txtSaigaiStopDate.EraRangeDate = New Date(CType(0, Long))
        Me.txtSaigaiStopDate.EraSetting = True
        Me.txtSaigaiStopDate.Location = New System.Drawing.Point(667, 775)
        Me.txtSaigaiStopDate.Month = 0
        Me.txtSaigaiStopDate.Name = "txtSaigaiStopDate"
        Me.txtSaigaiStopDate.Size = New System.Drawing.Size(151, 20)
        Me.txtSaigaiStopDate.TabIndex = 16
        Me.txtSaigaiStopDate.Value = New Date(CType(0, Long))
        Me.txtSaigaiStopDate.Year = 0
        '
        'txtTokiSaigaiYokukiKojoGaku
        '
        Me.txtTokiSaigaiYokukiKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSaigaiYokukiKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiSaigaiYokukiKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtTokiSaigaiYokukiKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiSaigaiYokukiKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiSaigaiYokukiKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiSaigaiYokukiKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiSaigaiYokukiKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSaigaiYokukiKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiSaigaiYokukiKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiSaigaiYokukiKojoGaku.Location = New System.Drawing.Point(680, 658)
        Me.txtTokiSaigaiYokukiKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiSaigaiYokukiKojoGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiSaigaiYokukiKojoGaku.Name = "txtTokiSaigaiYokukiKojoGaku"
        Me.txtTokiSaigaiYokukiKojoGaku.ReadOnly = True
        Me.txtTokiSaigaiYokukiKojoGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiSaigaiYokukiKojoGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiSaigaiYokukiKojoGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiSaigaiYokukiKojoGaku.TabIndex = 13
        Me.txtTokiSaigaiYokukiKojoGaku.TabStop = False
        Me.txtTokiSaigaiYokukiKojoGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTokiSaigaiYokukiKojoGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTokiSaigaiYokukiKojoGaku.Value = Nothing
        '
        'txtSashihikiTotal
        '
        Me.txtSashihikiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtSashihikiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiTotal.Location = New System.Drawing.Point(681, 1103)
        Me.txtSashihikiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiTotal.Name = "txtSashihikiTotal"
        Me.txtSashihikiTotal.ReadOnly = True
        Me.txtSashihikiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiTotal.TabIndex = 35
        Me.txtSashihikiTotal.TabStop = False
        Me.txtSashihikiTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSashihikiTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiTotal.Value = Nothing
        '
        'txtSashihikiKoteiGaku
        '
        Me.txtSashihikiKoteiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKoteiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiKoteiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtSashihikiKoteiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiKoteiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKoteiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiKoteiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKoteiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKoteiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKoteiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSashihikiKoteiGaku.Location = New System.Drawing.Point(512, 1103)
        Me.txtSashihikiKoteiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKoteiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKoteiGaku.Name = "txtSashihikiKoteiGaku"
        Me.txtSashihikiKoteiGaku.ReadOnly = True
        Me.txtSashihikiKoteiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiKoteiGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtSashihikiKoteiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKoteiGaku.TabIndex = 34
        Me.txtSashihikiKoteiGaku.TabStop = False
        Me.txtSashihikiKoteiGaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSashihikiKoteiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSashihikiKoteiGaku.Value = Nothing
        '
        'txtHokenTotal
        '
        Me.txtHokenTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHokenTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtHokenTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHokenTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHokenTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHokenTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHokenTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHokenTotal.Location = New System.Drawing.Point(681, 1063)
        Me.txtHokenTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHokenTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHokenTotal.Name = "txtHokenTotal"
        Me.txtHokenTotal.ReadOnly = True
        Me.txtHokenTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtHokenTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtHokenTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHokenTotal.TabIndex = 32
        Me.txtHokenTotal.TabStop = False
        Me.txtHokenTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHokenTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHokenTotal.Value = Nothing
        '
        'txtSaigaiSonshitsuSoTotal
        '
        Me.txtSaigaiSonshitsuSoTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSoTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSaigaiSonshitsuSoTotal.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyAndDefault
        Me.txtSaigaiSonshitsuSoTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSaigaiSonshitsuSoTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSaigaiSonshitsuSoTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSaigaiSonshitsuSoTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtSaigaiSonshitsuSoTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSaigaiSonshitsuSoTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
