Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x06

    Inherits frmHtsTreePageBase


    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        Dim appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance129 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance121 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance162 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4_1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance202 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance121_4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei
        '
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 1344)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Name = "txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei"
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TabIndex = 59
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei
        '
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 1344)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Name = "txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei"
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TabIndex = 58
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtFukkoSangyoKikaiShutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1
        '
        appearance27.TextVAlignAsString = "Top"
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Appearance = appearance27
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Location = New System.Drawing.Point(509, 1330)
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Name = "lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1"
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Size = New System.Drawing.Size(150, 15)
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.TabIndex = 2107
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki1.Text = "別表六(六)付表｢2の   」"
        '
        'lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1
        '
        appearance25.TextVAlignAsString = "Top"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Appearance = appearance25
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Location = New System.Drawing.Point(351, 1330)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Name = "lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Size = New System.Drawing.Size(150, 15)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.TabIndex = 2106
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuZenkiKeiSanshosaki1.Text = "別表六(六)付表｢1の   」"
        '
        'lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki
        '
        appearance35.TextVAlignAsString = "Top"
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Appearance = appearance35
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 1432)
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Name = "lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki"
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.TabIndex = 2105
        Me.lblFukkoSangyoKoyoKojoKanogakuTokiSanshosaki.Text = "別表六(二十九)｢12」"
        '
        'lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki
        '
        appearance24.TextVAlignAsString = "Top"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Appearance = appearance24
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 1381)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Name = "lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki"
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(122, 15)
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.TabIndex = 2104
        Me.lblFukkoSangyoKikaiShutokuKojoKanogakuTokiSanshosaki.Text = "別表六(二十八)｢20」"
        '
        'lblFukkoSangyoKoyoToki
        '
        appearance129.TextHAlignAsString = "Center"
        appearance129.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKoyoToki.Appearance = appearance129
        Me.lblFukkoSangyoKoyoToki.JustifyFull = True
        Me.lblFukkoSangyoKoyoToki.JustifyPaddingLeft = 2
        Me.lblFukkoSangyoKoyoToki.JustifyPaddingRight = 2
        Me.lblFukkoSangyoKoyoToki.Location = New System.Drawing.Point(247, 1429)
        Me.lblFukkoSangyoKoyoToki.Name = "lblFukkoSangyoKoyoToki"
        Me.lblFukkoSangyoKoyoToki.Size = New System.Drawing.Size(80, 48)
        Me.lblFukkoSangyoKoyoToki.TabIndex = 2102
        Me.lblFukkoSangyoKoyoToki.Text = "当期分"
        '
        'lblFukkoSangyoKikaiShutokuToki
        '
        appearance121.TextHAlignAsString = "Center"
        appearance121.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutokuToki.Appearance = appearance121
        Me.lblFukkoSangyoKikaiShutokuToki.JustifyFull = True
        Me.lblFukkoSangyoKikaiShutokuToki.JustifyPaddingLeft = 2
        Me.lblFukkoSangyoKikaiShutokuToki.JustifyPaddingRight = 2
        Me.lblFukkoSangyoKikaiShutokuToki.Location = New System.Drawing.Point(247, 1378)
        Me.lblFukkoSangyoKikaiShutokuToki.Name = "lblFukkoSangyoKikaiShutokuToki"
        Me.lblFukkoSangyoKikaiShutokuToki.Size = New System.Drawing.Size(80, 48)
        Me.lblFukkoSangyoKikaiShutokuToki.TabIndex = 2101
        Me.lblFukkoSangyoKikaiShutokuToki.Text = "当期分"
        '
        'lblFukkoSangyoKoyo
        '
        appearance11.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKoyo.Appearance = appearance11
        Me.lblFukkoSangyoKoyo.JustifyPaddingLeft = 2
        Me.lblFukkoSangyoKoyo.JustifyPaddingRight = 2
        Me.lblFukkoSangyoKoyo.Location = New System.Drawing.Point(2, 1429)
        Me.lblFukkoSangyoKoyo.Name = "lblFukkoSangyoKoyo"
        Me.lblFukkoSangyoKoyo.Size = New System.Drawing.Size(239, 48)
        Me.lblFukkoSangyoKoyo.TabIndex = 2100
        Me.lblFukkoSangyoKoyo.Text = "特定復興産業集積区域等において被災雇用者等を雇用した場合の法人税額の特別控除"
        '
        'lblFukkoSangyoKikaiShutoku
        '
        appearance162.TextVAlignAsString = "Middle"
        Me.lblFukkoSangyoKikaiShutoku.Appearance = appearance162
        Me.lblFukkoSangyoKikaiShutoku.JustifyPaddingLeft = 2
        Me.lblFukkoSangyoKikaiShutoku.JustifyPaddingRight = 2
        Me.lblFukkoSangyoKikaiShutoku.Location = New System.Drawing.Point(2, 1327)
        Me.lblFukkoSangyoKikaiShutoku.Name = "lblFukkoSangyoKikaiShutoku"
        Me.lblFukkoSangyoKikaiShutoku.Size = New System.Drawing.Size(239, 99)
        Me.lblFukkoSangyoKikaiShutoku.TabIndex = 2099
        Me.lblFukkoSangyoKikaiShutoku.Text = "特定復興産業集積区域等において機械等を取得した場合の法人税額の特別控除"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.LineWidth = 2
        Me.JalnorexLine11.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(2, 1479)
        Me.JalnorexLine11.TabIndex = 0
        Me.JalnorexLine11.TabStop = False
        '
        'JalnorexLine35
        '
        Me.JalnorexLine35.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine35.Location = New System.Drawing.Point(327, 1020)
        Me.JalnorexLine35.Name = "JalnorexLine35"
        Me.JalnorexLine35.Size = New System.Drawing.Size(495, 1)
        Me.JalnorexLine35.TabIndex = 2095
        Me.JalnorexLine35.TabStop = False
        '
        'txtNinteiKokyoKifuChokaKoseigakuToki
        '
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Location = New System.Drawing.Point(523, 681)
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Name = "txtNinteiKokyoKifuChokaKoseigakuToki"
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.TabIndex = 29
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKokyoKifuChokaKoseigakuToki.Value = Nothing
        '
        'txtNinteiKokyoKifuKojoKanogakuToki
        '
        Me.txtNinteiKokyoKifuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNinteiKokyoKifuKojoKanogakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNinteiKokyoKifuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Location = New System.Drawing.Point(365, 681)
        Me.txtNinteiKokyoKifuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNinteiKokyoKifuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Name = "txtNinteiKokyoKifuKojoKanogakuToki"
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNinteiKokyoKifuKojoKanogakuToki.TabIndex = 28
        Me.txtNinteiKokyoKifuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNinteiKokyoKifuKojoKanogakuToki.Value = Nothing
        '
        'lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki
        '
        appearance5.TextVAlignAsString = "Top"
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Appearance = appearance5
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 667)
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Name = "lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki"
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(116, 15)
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.TabIndex = 83
        Me.lblNinteiKokyoKifuKojoKanogakuTokiSanshosaki.Text = "別表六(二十二)｢8」"
        '
        'lblChiikiKatsuryokuKoyozokaTokiNo
        '
        appearance4_1.TextHAlignAsString = "Center"
        appearance4_1.TextVAlignAsString = "Middle"
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Appearance = appearance4_1
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Location = New System.Drawing.Point(329, 613)
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Name = "lblChiikiKatsuryokuKoyozokaTokiNo"
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.TabIndex = 82
        Me.lblChiikiKatsuryokuKoyozokaTokiNo.Text = "⑬"
        '
        'lblChiikiKatsuryokuKoyozokaToki
        '
        appearance202.TextHAlignAsString = "Center"
        appearance202.TextVAlignAsString = "Middle"
        Me.lblChiikiKatsuryokuKoyozokaToki.Appearance = appearance202
        Me.lblChiikiKatsuryokuKoyozokaToki.JustifyFull = True
        Me.lblChiikiKatsuryokuKoyozokaToki.JustifyPaddingLeft = 2
        Me.lblChiikiKatsuryokuKoyozokaToki.JustifyPaddingRight = 2
        Me.lblChiikiKatsuryokuKoyozokaToki.Location = New System.Drawing.Point(247, 562)
        Me.lblChiikiKatsuryokuKoyozokaToki.Name = "lblChiikiKatsuryokuKoyozokaToki"
        Me.lblChiikiKatsuryokuKoyozokaToki.Size = New System.Drawing.Size(80, 102)
        Me.lblChiikiKatsuryokuKoyozokaToki.TabIndex = 81
        Me.lblChiikiKatsuryokuKoyozokaToki.Text = "当期分"
        '
        'lblKokusaisenryakuSpecialKikaishutoku
        '
        appearance121_4.TextVAlignAsString = "Middle"
        Me.lblKokusaisenryakuSpecialKikaishutoku.Appearance = appearance121_4
        Me.lblKokusaisenryakuSpecialKikaishutoku.JustifyPaddingLeft = 2
        Me.lblKokusaisenryakuSpecialKikaishutoku.JustifyPaddingRight = 2
        Me.lblKokusaisenryakuSpecialKikaishutoku.Location = New System.Drawing.Point(2, 409)
        Me.lblKokusaisenryakuSpecialKikaishutoku.Name = "lblKokusaisenryakuSpecialKikaishutoku"
        Me.lblKokusaisenryakuSpecialKikaishutoku.Size = New System.Drawing.Size(239, 48)
        Me.lblKokusaisenryakuSpecialKikaishutoku.TabIndex = 80
        Me.lblKokusaisenryakuSpecialKikaishutoku.Text = "国際戦略総合特別区域において機械等を取得した場合の法人税額の特別控除"
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine34.Location = New System.Drawing.Point(327, 612)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(495, 1)
        Me.JalnorexLine34.TabIndex = 79
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Row
        Me.JalnorexLine33.Location = New System.Drawing.Point(2, 561)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine33.TabIndex = 78
        Me.JalnorexLine33.TabStop = False
        '
        'txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki
        '
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 528)
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Name = "txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki"
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.TabIndex = 19
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtChiikiKatsuryokuTatemonoShutokuKojoKanogakuToki.Value = Nothing
        '
        'txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki
        '
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 426)
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Name = "txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki"
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.TabIndex = 13
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokusaisenryakuSpecialKikaishutokuKojoKanogakuToki.Value = Nothing
        '
        'txtKokkasenryakuKikaishutokuKojoKanogakuToki
        '
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 375)
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Name = "txtKokkasenryakuKikaishutokuKojoKanogakuToki"
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.TabIndex = 10
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokkasenryakuKikaishutokuKojoKanogakuToki.Value = Nothing
        '
        'txtOkinawaKikaishutokuKojoKanogakuToki
        '
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 324)
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Name = "txtOkinawaKikaishutokuKojoKanogakuToki"
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.TabIndex = 7
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtOkinawaKikaishutokuKojoKanogakuToki.Value = Nothing
        '
        'txtOkinawaKikaishutokuChokaKoseigakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 273)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Name = "txtOkinawaKikaishutokuChokaKoseigakuZenkiKei"
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.ReadOnly = True
    End Sub

End Class
End Namespace
