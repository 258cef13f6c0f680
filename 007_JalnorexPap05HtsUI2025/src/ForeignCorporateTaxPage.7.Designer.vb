Option Strict Off
Option Explicit On

Imports System.ComponentModel

Partial Public Class frmHtsB06x02
	Inherits frmHtsTreePageBase

#Region "Windows フォーム デザイナによって生成されたコード "
    <DebuggerStepThrough()>
Private Sub InitializeComponentPart8()
		'注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
		'Windows フォーム デザイナを使用して変更できます。  
		'コード エディタでは変更しないでください。
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance19 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance21 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance22 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance23 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance24 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance25 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance27 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKashidaoreKuriireHikazei
        '
        Me.txtKashidaoreKuriireHikazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreKuriireHikazei.Location = New System.Drawing.Point(693, 645)
        Me.txtKashidaoreKuriireHikazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashidaoreKuriireHikazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashidaoreKuriireHikazei.Name = "txtKashidaoreKuriireHikazei"
        Me.txtKashidaoreKuriireHikazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashidaoreKuriireHikazei.Size = New System.Drawing.Size(124, 21)
        Me.txtKashidaoreKuriireHikazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreKuriireHikazei.TabIndex = 16
        Me.txtKashidaoreKuriireHikazei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKashidaoreKuriireHikazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKashidaoreKuriireHikazei.Value = Nothing
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine24.Location = New System.Drawing.Point(685, 1047)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine24.TabIndex = 788
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine23.Location = New System.Drawing.Point(547, 1047)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine23.TabIndex = 787
        Me.JalnorexLine23.TabStop = False
        '
        'lblKari2
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblKari2.Appearance = Appearance12
        Me.lblKari2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKari2.JustifyPaddingLeft = 1
        Me.lblKari2.JustifyPaddingRight = 1
        Me.lblKari2.Location = New System.Drawing.Point(415, 1118)
        Me.lblKari2.Name = "lblKari2"
        Me.lblKari2.Size = New System.Drawing.Size(84, 14)
        Me.lblKari2.TabIndex = 786
        Me.lblKari2.Text = "(24)+(35)-(45)"
        '
        'lblKei1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblKei1.Appearance = Appearance13
        Me.lblKei1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKei1.JustifyPaddingLeft = 20
        Me.lblKei1.JustifyPaddingRight = 20
        Me.lblKei1.Location = New System.Drawing.Point(387, 1103)
        Me.lblKei1.Name = "lblKei1"
        Me.lblKei1.Size = New System.Drawing.Size(138, 15)
        Me.lblKei1.TabIndex = 785
        Me.lblKei1.Text = "計"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(385, 1093)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(437, 1)
        Me.JalnorexLine21.TabIndex = 783
        Me.JalnorexLine21.TabStop = False
        '
        'lblGenzanSub
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblGenzanSub.Appearance = Appearance14
        Me.lblGenzanSub.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGenzanSub.JustifyFull = True
        Me.lblGenzanSub.JustifyPaddingLeft = 20
        Me.lblGenzanSub.JustifyPaddingRight = 20
        Me.lblGenzanSub.Location = New System.Drawing.Point(408, 1061)
        Me.lblGenzanSub.Name = "lblGenzanSub"
        Me.lblGenzanSub.Size = New System.Drawing.Size(118, 21)
        Me.lblGenzanSub.TabIndex = 782
        Me.lblGenzanSub.Text = "小計"
        '
        'lblKashidaoreKuriire
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblKashidaoreKuriire.Appearance = Appearance15
        Me.lblKashidaoreKuriire.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreKuriire.JustifyFull = True
        Me.lblKashidaoreKuriire.JustifyPaddingLeft = 1
        Me.lblKashidaoreKuriire.JustifyPaddingRight = 1
        Me.lblKashidaoreKuriire.Location = New System.Drawing.Point(404, 645)
        Me.lblKashidaoreKuriire.Name = "lblKashidaoreKuriire"
        Me.lblKashidaoreKuriire.Size = New System.Drawing.Size(121, 21)
        Me.lblKashidaoreKuriire.TabIndex = 778
        Me.lblKashidaoreKuriire.Text = "貸倒引当金の繰入額"
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine18.Location = New System.Drawing.Point(525, 587)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine18.TabIndex = 777
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(547, 587)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 92)
        Me.JalnorexLine19.TabIndex = 776
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(384, 633)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(439, 1)
        Me.JalnorexLine17.TabIndex = 775
        Me.JalnorexLine17.TabStop = False
        '
        'txtKasanSubHikazeiShotoku
        '
        Me.txtKasanSubHikazeiShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanSubHikazeiShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanSubHikazeiShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKasanSubHikazeiShotoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKasanSubHikazeiShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanSubHikazeiShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanSubHikazeiShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanSubHikazeiShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanSubHikazeiShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanSubHikazeiShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanSubHikazeiShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanSubHikazeiShotoku.Location = New System.Drawing.Point(693, 599)
        Me.txtKasanSubHikazeiShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanSubHikazeiShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanSubHikazeiShotoku.Name = "txtKasanSubHikazeiShotoku"
        Me.txtKasanSubHikazeiShotoku.ReadOnly = True
        Me.txtKasanSubHikazeiShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasanSubHikazeiShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKasanSubHikazeiShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanSubHikazeiShotoku.TabIndex = 11
        Me.txtKasanSubHikazeiShotoku.TabStop = False
        Me.txtKasanSubHikazeiShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanSubHikazeiShotoku.Value = Nothing
        '
        'txtKasanSubForeignShotoku
        '
        Me.txtKasanSubForeignShotoku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanSubForeignShotoku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKasanSubForeignShotoku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKasanSubForeignShotoku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKasanSubForeignShotoku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKasanSubForeignShotoku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKasanSubForeignShotoku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKasanSubForeignShotoku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanSubForeignShotoku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanSubForeignShotoku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKasanSubForeignShotoku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKasanSubForeignShotoku.Location = New System.Drawing.Point(555, 599)
        Me.txtKasanSubForeignShotoku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKasanSubForeignShotoku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKasanSubForeignShotoku.Name = "txtKasanSubForeignShotoku"
        Me.txtKasanSubForeignShotoku.ReadOnly = True
        Me.txtKasanSubForeignShotoku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKasanSubForeignShotoku.Size = New System.Drawing.Size(124, 21)
        Me.txtKasanSubForeignShotoku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKasanSubForeignShotoku.TabIndex = 11
        Me.txtKasanSubForeignShotoku.TabStop = False
        Me.txtKasanSubForeignShotoku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKasanSubForeignShotoku.Value = Nothing
        '
        'lblKasanSub
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKasanSub.Appearance = Appearance16
        Me.lblKasanSub.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKasanSub.JustifyFull = True
        Me.lblKasanSub.JustifyPaddingLeft = 20
        Me.lblKasanSub.JustifyPaddingRight = 20
        Me.lblKasanSub.Location = New System.Drawing.Point(408, 599)
        Me.lblKasanSub.Name = "lblKasanSub"
        Me.lblKasanSub.Size = New System.Drawing.Size(118, 21)
        Me.lblKasanSub.TabIndex = 772
        Me.lblKasanSub.Text = "小計"
        '
        'txtKashidaoreModoshiireForeign
        '
        Me.txtKashidaoreModoshiireForeign.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashidaoreModoshiireForeign.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKashidaoreModoshiireForeign.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKashidaoreModoshiireForeign.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreModoshiireForeign.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreModoshiireForeign.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashidaoreModoshiireForeign.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreModoshiireForeign.Location = New System.Drawing.Point(555, 231)
        Me.txtKashidaoreModoshiireForeign.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashidaoreModoshiireForeign.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashidaoreModoshiireForeign.Name = "txtKashidaoreModoshiireForeign"
        Me.txtKashidaoreModoshiireForeign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashidaoreModoshiireForeign.Size = New System.Drawing.Size(124, 21)
        Me.txtKashidaoreModoshiireForeign.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreModoshiireForeign.TabIndex = 12
        Me.txtKashidaoreModoshiireForeign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKashidaoreModoshiireForeign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKashidaoreModoshiireForeign.Value = Nothing
        '
        'txtKashidaoreModoshiireHikazei
        '
        Me.txtKashidaoreModoshiireHikazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKashidaoreModoshiireHikazei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKashidaoreModoshiireHikazei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKashidaoreModoshiireHikazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreModoshiireHikazei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreModoshiireHikazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKashidaoreModoshiireHikazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKashidaoreModoshiireHikazei.Location = New System.Drawing.Point(693, 231)
        Me.txtKashidaoreModoshiireHikazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKashidaoreModoshiireHikazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKashidaoreModoshiireHikazei.Name = "txtKashidaoreModoshiireHikazei"
        Me.txtKashidaoreModoshiireHikazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashidaoreModoshiireHikazei.Size = New System.Drawing.Size(124, 21)
        Me.txtKashidaoreModoshiireHikazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreModoshiireHikazei.TabIndex = 13
        Me.txtKashidaoreModoshiireHikazei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKashidaoreModoshiireHikazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKashidaoreModoshiireHikazei.Value = Nothing
        '
        'txtKousaihiSonkinFusannyuForeign
        '
        Me.txtKousaihiSonkinFusannyuForeign.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKousaihiSonkinFusannyuForeign.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKousaihiSonkinFusannyuForeign.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKousaihiSonkinFusannyuForeign.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKousaihiSonkinFusannyuForeign.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKousaihiSonkinFusannyuForeign.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKousaihiSonkinFusannyuForeign.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKousaihiSonkinFusannyuForeign.Location = New System.Drawing.Point(555, 185)
        Me.txtKousaihiSonkinFusannyuForeign.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKousaihiSonkinFusannyuForeign.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKousaihiSonkinFusannyuForeign.Name = "txtKousaihiSonkinFusannyuForeign"
        Me.txtKousaihiSonkinFusannyuForeign.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKousaihiSonkinFusannyuForeign.Size = New System.Drawing.Size(124, 21)
        Me.txtKousaihiSonkinFusannyuForeign.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKousaihiSonkinFusannyuForeign.TabIndex = 10
        Me.txtKousaihiSonkinFusannyuForeign.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKousaihiSonkinFusannyuForeign.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKousaihiSonkinFusannyuForeign.Value = Nothing
        '
        'txtKousaihiSonkinFusannyuHikazei
        '
        Me.txtKousaihiSonkinFusannyuHikazei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKousaihiSonkinFusannyuHikazei.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKousaihiSonkinFusannyuHikazei.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtKousaihiSonkinFusannyuHikazei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKousaihiSonkinFusannyuHikazei.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKousaihiSonkinFusannyuHikazei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKousaihiSonkinFusannyuHikazei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKousaihiSonkinFusannyuHikazei.Location = New System.Drawing.Point(693, 185)
        Me.txtKousaihiSonkinFusannyuHikazei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKousaihiSonkinFusannyuHikazei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKousaihiSonkinFusannyuHikazei.Name = "txtKousaihiSonkinFusannyuHikazei"
        Me.txtKousaihiSonkinFusannyuHikazei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKousaihiSonkinFusannyuHikazei.Size = New System.Drawing.Size(124, 21)
        Me.txtKousaihiSonkinFusannyuHikazei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKousaihiSonkinFusannyuHikazei.TabIndex = 11
        Me.txtKousaihiSonkinFusannyuHikazei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtKousaihiSonkinFusannyuHikazei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKousaihiSonkinFusannyuHikazei.Value = Nothing
        '
        'lblKashidaoreModoshiire2
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblKashidaoreModoshiire2.Appearance = Appearance17
        Me.lblKashidaoreModoshiire2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreModoshiire2.JustifyFull = True
        Me.lblKashidaoreModoshiire2.JustifyPaddingLeft = 1
        Me.lblKashidaoreModoshiire2.JustifyPaddingRight = 1
        Me.lblKashidaoreModoshiire2.Location = New System.Drawing.Point(406, 243)
        Me.lblKashidaoreModoshiire2.Name = "lblKashidaoreModoshiire2"
        Me.lblKashidaoreModoshiire2.Size = New System.Drawing.Size(121, 14)
        Me.lblKashidaoreModoshiire2.TabIndex = 765
        Me.lblKashidaoreModoshiire2.Text = "の戻入額"
        '
        'lblKashidaoreModoshiire1
        '
        Appearance18.TextVAlignAsString = "Middle"
        Me.lblKashidaoreModoshiire1.Appearance = Appearance18
        Me.lblKashidaoreModoshiire1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreModoshiire1.JustifyFull = True
        Me.lblKashidaoreModoshiire1.JustifyPaddingLeft = 1
        Me.lblKashidaoreModoshiire1.JustifyPaddingRight = 1
        Me.lblKashidaoreModoshiire1.Location = New System.Drawing.Point(406, 227)
        Me.lblKashidaoreModoshiire1.Name = "lblKashidaoreModoshiire1"
        Me.lblKashidaoreModoshiire1.Size = New System.Drawing.Size(121, 16)
        Me.lblKashidaoreModoshiire1.TabIndex = 764
        Me.lblKashidaoreModoshiire1.Text = "貸倒引当金"
        '
        'lblKousaihiSonkinFusannyu2
        '
        Appearance19.TextVAlignAsString = "Middle"
        Me.lblKousaihiSonkinFusannyu2.Appearance = Appearance19
        Me.lblKousaihiSonkinFusannyu2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKousaihiSonkinFusannyu2.JustifyFull = True
        Me.lblKousaihiSonkinFusannyu2.JustifyPaddingLeft = 1
        Me.lblKousaihiSonkinFusannyu2.JustifyPaddingRight = 1
        Me.lblKousaihiSonkinFusannyu2.Location = New System.Drawing.Point(405, 197)
        Me.lblKousaihiSonkinFusannyu2.Name = "lblKousaihiSonkinFusannyu2"
        Me.lblKousaihiSonkinFusannyu2.Size = New System.Drawing.Size(121, 14)
        Me.lblKousaihiSonkinFusannyu2.TabIndex = 763
        Me.lblKousaihiSonkinFusannyu2.Text = "損金不算入額"
        '
        'lblKousaihiSonkinFusannyu1
        '
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblKousaihiSonkinFusannyu1.Appearance = Appearance20
        Me.lblKousaihiSonkinFusannyu1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKousaihiSonkinFusannyu1.JustifyFull = True
        Me.lblKousaihiSonkinFusannyu1.JustifyPaddingLeft = 1
        Me.lblKousaihiSonkinFusannyu1.JustifyPaddingRight = 1
        Me.lblKousaihiSonkinFusannyu1.Location = New System.Drawing.Point(406, 181)
        Me.lblKousaihiSonkinFusannyu1.Name = "lblKousaihiSonkinFusannyu1"
        Me.lblKousaihiSonkinFusannyu1.Size = New System.Drawing.Size(118, 15)
        Me.lblKousaihiSonkinFusannyu1.TabIndex = 762
        Me.lblKousaihiSonkinFusannyu1.Text = "交際費等の"
        '
        'lblKojoForeignHojin2
        '
        Appearance21.TextVAlignAsString = "Middle"
        Me.lblKojoForeignHojin2.Appearance = Appearance21
        Me.lblKojoForeignHojin2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoForeignHojin2.JustifyFull = True
        Me.lblKojoForeignHojin2.JustifyPaddingLeft = 1
        Me.lblKojoForeignHojin2.JustifyPaddingRight = 1
        Me.lblKojoForeignHojin2.Location = New System.Drawing.Point(404, 151)
        Me.lblKojoForeignHojin2.Name = "lblKojoForeignHojin2"
        Me.lblKojoForeignHojin2.Size = New System.Drawing.Size(123, 16)
        Me.lblKojoForeignHojin2.TabIndex = 759
        Me.lblKojoForeignHojin2.Text = "外国法人税額"
        '
        'lblForeignTokiRieki2
        '
        Appearance22.TextVAlignAsString = "Middle"
        Me.lblForeignTokiRieki2.Appearance = Appearance22
        Me.lblForeignTokiRieki2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.lblForeignTokiRieki2.JustifyFull = True
        Me.lblForeignTokiRieki2.JustifyPaddingLeft = 1
        Me.lblForeignTokiRieki2.JustifyPaddingRight = 1
        Me.lblForeignTokiRieki2.Location = New System.Drawing.Point(386, 105)
        Me.lblForeignTokiRieki2.Name = "lblForeignTokiRieki2"
        Me.lblForeignTokiRieki2.Size = New System.Drawing.Size(138, 14)
        Me.lblForeignTokiRieki2.TabIndex = 758
        Me.lblForeignTokiRieki2.Text = "当期利益又は当期欠損の額"
        '
        'lblYen3
        '
        Appearance23.TextHAlignAsString = "Center"
        Appearance23.TextVAlignAsString = "Middle"
        Me.lblYen3.Appearance = Appearance23
        Me.lblYen3.AutoSize = True
        Me.lblYen3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen3.Location = New System.Drawing.Point(803, 84)
        Me.lblYen3.Name = "lblYen3"
        Me.lblYen3.Size = New System.Drawing.Size(17, 14)
        Me.lblYen3.TabIndex = 757
        Me.lblYen3.Text = "円"
        '
        'lblYen2
        '
        Appearance24.TextHAlignAsString = "Center"
        Appearance24.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance24
        Me.lblYen2.AutoSize = True
        Me.lblYen2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(664, 84)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(17, 14)
        Me.lblYen2.TabIndex = 756
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine16.Location = New System.Drawing.Point(404, 265)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine16.TabIndex = 737
        Me.JalnorexLine16.TabStop = False
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(404, 219)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine15.TabIndex = 736
        Me.JalnorexLine15.TabStop = False
        '
        'lblKojoForeignHojin1
        '
        Appearance25.TextVAlignAsString = "Middle"
        Me.lblKojoForeignHojin1.Appearance = Appearance25
        Me.lblKojoForeignHojin1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoForeignHojin1.JustifyFull = True
        Me.lblKojoForeignHojin1.JustifyPaddingLeft = 1
        Me.lblKojoForeignHojin1.JustifyPaddingRight = 1
        Me.lblKojoForeignHojin1.Location = New System.Drawing.Point(404, 135)
        Me.lblKojoForeignHojin1.Name = "lblKojoForeignHojin1"
        Me.lblKojoForeignHojin1.Size = New System.Drawing.Size(127, 15)
        Me.lblKojoForeignHojin1.TabIndex = 735
        Me.lblKojoForeignHojin1.Text = "納付した控除対象" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine14.Location = New System.Drawing.Point(404, 173)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine14.TabIndex = 734
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine13.Location = New System.Drawing.Point(384, 127)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(439, 1)
        Me.JalnorexLine13.TabIndex = 732
        Me.JalnorexLine13.TabStop = False
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(403, 127)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 966)
        Me.JalnorexLine11.TabIndex = 731
        Me.JalnorexLine11.TabStop = False
        '
        'lblCol2
        '
        Appearance26.TextVAlignAsString = "Bottom"
        Me.lblCol2.Appearance = Appearance26
        Me.lblCol2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol2.JustifyPaddingLeft = 5
        Me.lblCol2.JustifyPaddingRight = 5
        Me.lblCol2.Location = New System.Drawing.Point(747, 62)
        Me.lblCol2.Name = "lblCol2"
        Me.lblCol2.Size = New System.Drawing.Size(24, 18)
        Me.lblCol2.TabIndex = 730
        Me.lblCol2.Text = "②"
        '
        'lblCol1
        '
        Appearance27.TextVAlignAsString = "Bottom"
        Me.lblCol1.Appearance = Appearance27
        Me.lblCol1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCol1.JustifyPaddingLeft = 5
        Me.lblCol1.JustifyPaddingRight = 5
        Me.lblCol1.Location = New System.Drawing.Point(604, 62)
        Me.lblCol1.Name = "lblCol1"
        Me.lblCol1.Size = New System.Drawing.Size(24, 18)
        Me.lblCol1.TabIndex = 729
        Me.lblCol1.Text = "①"
        '
        'lblTokiHojinzeigaku1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Bottom"
        Me.lblTokiHojinzeigaku1.Appearance = Appearance28
        Me.lblTokiHojinzeigaku1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiHojinzeigaku1.JustifyFull = True
        Me.lblTokiHojinzeigaku1.JustifyPaddingLeft = 1
        Me.lblTokiHojinzeigaku1.Location = New System.Drawing.Point(25, 97)
        Me.lblTokiHojinzeigaku1.Name = "lblTokiHojinzeigaku1"
        Me.lblTokiHojinzeigaku1.Size = New System.Drawing.Size(183, 16)
        Me.lblTokiHojinzeigaku1.TabIndex = 727
    End Sub

#End Region

End Class
