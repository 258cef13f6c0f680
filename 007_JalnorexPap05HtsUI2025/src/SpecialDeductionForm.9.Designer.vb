Option Explicit On
Partial Public Class frmHtsB06x06
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance258 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance124 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance148 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance256 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance108 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance226 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance141 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2
        '
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Name = "lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2"
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Size = New System.Drawing.Size(14, 14)
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.TabIndex = 2344
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.TabStop = False
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.Text = "31"
        Me.lblFukkoSangyoKikaiShutokuChokaKoseigakuZenkiKeiSanshosaki2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2
        '
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.Location = New System.Drawing.Point(465, 1176)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.Name = "lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.TabIndex = 2341
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.Text = "26"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2
        '
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.Location = New System.Drawing.Point(623, 1176)
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.Name = "lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2"
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.TabIndex = 2342
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.Text = "26"
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2
        '
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.IsEllipse = True
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.Location = New System.Drawing.Point(623, 1125)
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.Name = "lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2"
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.TabIndex = 2340
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.TabStop = False
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.Text = "21"
        Me.lblSangyoKyosoryokuHandotaiChokaKoseigakuZenkiKei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2
        '
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.IsEllipse = True
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.Location = New System.Drawing.Point(465, 1125)
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.Name = "lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2"
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.TabIndex = 2339
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.TabStop = False
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.Text = "21"
        Me.lblSangyoKyosoryokuHandotaiKojoKanogakuZenkiKei2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSangyoKyosoryokuTokuteiSpecialKojogakuToki
        '
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 1293)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Name = "txtSangyoKyosoryokuTokuteiSpecialKojogakuToki"
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.TabIndex = 57
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuToki.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiSpecialKojogakuToki
        '
        Appearance258.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Appearance = Appearance258
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Location = New System.Drawing.Point(667, 1279)
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Name = "lblSangyoKyosoryokuTokuteiSpecialKojogakuToki"
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.TabIndex = 2338
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuToki.Text = "別表六(二十七)｢28」"
        '
        'lblSangyoKyosoryokuTokuteiTokiNo
        '
        Me.lblSangyoKyosoryokuTokuteiTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiTokiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiTokiNo.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiTokiNo.Location = New System.Drawing.Point(332, 1293)
        Me.lblSangyoKyosoryokuTokuteiTokiNo.Name = "lblSangyoKyosoryokuTokuteiTokiNo"
        Me.lblSangyoKyosoryokuTokuteiTokiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiTokiNo.TabIndex = 2337
        Me.lblSangyoKyosoryokuTokuteiTokiNo.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiTokiNo.Text = "26"
        Me.lblSangyoKyosoryokuTokuteiTokiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogakuToki
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Location = New System.Drawing.Point(365, 1293)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Name = "txtSangyoKyosoryokuTokuteiKojoKanogakuToki"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.TabIndex = 55
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuToki.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiKojoKanogakuToki
        '
        Appearance124.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Appearance = Appearance124
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Location = New System.Drawing.Point(351, 1279)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Name = "lblSangyoKyosoryokuTokuteiKojoKanogakuToki"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Size = New System.Drawing.Size(122, 15)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.TabIndex = 2336
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuToki.Text = "別表六(二十七)｢26」"
        '
        'txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei
        '
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 1191)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Name = "txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei"
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.TabIndex = 51
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei
        '
        Appearance256.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Appearance = Appearance256
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(667, 1177)
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Name = "lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei"
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.TabIndex = 2333
        Me.lblSangyoKyosoryokuTokuteiSpecialKojogakuZenkiKei.Text = "別表六(二十七)｢33」"
        '
        'lblSangyoKyosoryokuTokuteiZenkiKeiNo
        '
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.IsEllipse = True
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.Location = New System.Drawing.Point(332, 1191)
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.Name = "lblSangyoKyosoryokuTokuteiZenkiKeiNo"
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.TabIndex = 2332
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.TabStop = False
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.Text = "24"
        Me.lblSangyoKyosoryokuTokuteiZenkiKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei
        '
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 1191)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Name = "txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei"
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TabIndex = 50
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei
        '
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 1191)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Name = "txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei"
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TabIndex = 49
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TabStop = False
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1
        '
        Appearance108.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Appearance = Appearance108
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Location = New System.Drawing.Point(509, 1177)
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Name = "lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1"
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.TabIndex = 2331
        Me.lblSangyoKyosoryokuTokuteiChokaKoseigakuZenkiKei1.Text = "別表六(六)付表｢2の   」"
        '
        'lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1
        '
        Appearance262.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Appearance = Appearance262
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Location = New System.Drawing.Point(351, 1177)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Name = "lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1"
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.TabIndex = 2330
        Me.lblSangyoKyosoryokuTokuteiKojoKanogakuZenkiKei1.Text = "別表六(六)付表｢1の   」"
        '
        'JalnorexLine45
        '
        Me.JalnorexLine45.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine45.Location = New System.Drawing.Point(327, 1275)
        Me.JalnorexLine45.Name = "JalnorexLine45"
        Me.JalnorexLine45.Size = New System.Drawing.Size(495, 1)
        Me.JalnorexLine45.TabIndex = 2326
        Me.JalnorexLine45.TabStop = False
        '
        'JalnorexLine32
        '
        Me.JalnorexLine32.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine32.Location = New System.Drawing.Point(327, 1173)
        Me.JalnorexLine32.Name = "JalnorexLine32"
        Me.JalnorexLine32.Size = New System.Drawing.Size(495, 1)
        Me.JalnorexLine32.TabIndex = 2325
        Me.JalnorexLine32.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(2, 1326)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine31.TabIndex = 2324
        Me.JalnorexLine31.TabStop = False
        '
        'txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei
        '
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(681, 1140)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Name = "txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei"
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.TabIndex = 48
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Value = Nothing
        '
        'txtSangyoKyosoryokuHandotaiSpecialKojogakuToki
        '
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.UndoAll
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Location = New System.Drawing.Point(681, 1242)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Name = "txtSangyoKyosoryokuHandotaiSpecialKojogakuToki"
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Next, GrapeCity.Win.Input.KeyActions), CType(GrapeCity.Win.Input.KeyActions.Previous, GrapeCity.Win.Input.KeyActions)})
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.TabIndex = 54
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSangyoKyosoryokuHandotaiSpecialKojogakuToki.Value = Nothing
        '
        'lblSangyoKyosoryokuHandotaiSpecialKojogakuToki
        '
        Appearance148.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Appearance = Appearance148
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Location = New System.Drawing.Point(667, 1228)
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Name = "lblSangyoKyosoryokuHandotaiSpecialKojogakuToki"
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.TabIndex = 2323
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuToki.Text = "別表六(二十七)｢18」"
        '
        'lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei
        '
        Appearance226.TextVAlignAsString = "Top"
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Appearance = Appearance226
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Location = New System.Drawing.Point(667, 1126)
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Name = "lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei"
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Size = New System.Drawing.Size(150, 15)
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.TabIndex = 2322
        Me.lblSangyoKyosoryokuHandotaiSpecialKojogakuZenkiKei.Text = "別表六(二十七)｢23」"
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(245, 1224)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(577, 1)
        Me.JalnorexLine29.TabIndex = 2321
        Me.JalnorexLine29.TabStop = False
        '
        'lblSangyoKyosoryokuHandotaiZenkiKeiNo
        '
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.IsEllipse = True
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.Location = New System.Drawing.Point(332, 1140)
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.Name = "lblSangyoKyosoryokuHandotaiZenkiKeiNo"
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.Size = New System.Drawing.Size(14, 14)
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.TabIndex = 2320
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.TabStop = False
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.Text = "23"
        Me.lblSangyoKyosoryokuHandotaiZenkiKeiNo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSangyoKyosoryokuZenkiKei
        '
        Appearance141.TextHAlignAsString = "Center"
        Appearance141.TextVAlignAsString = "Middle"
        Me.lblSangyoKyosoryokuZenkiKei.Appearance = Appearance141
        Me.lblSangyoKyosoryokuZenkiKei.JustifyFull = True
        Me.lblSangyoKyosoryokuZenkiKei.JustifyPaddingLeft = 2
        Me.lblSangyoKyosoryokuZenkiKei.JustifyPaddingRight = 2
    End Sub
End Class
