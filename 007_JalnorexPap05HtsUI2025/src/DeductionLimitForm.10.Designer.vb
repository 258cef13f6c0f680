Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtTotalSubYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalSubYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalSubYoyugakuTokiShiyogaku.Name = "txtTotalSubYoyugakuTokiShiyogaku"
        Me.txtTotalSubYoyugakuTokiShiyogaku.ReadOnly = True
        Me.txtTotalSubYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalSubYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalSubYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuTokiShiyogaku.TabIndex = 109
        Me.txtTotalSubYoyugakuTokiShiyogaku.TabStop = False
        Me.txtTotalSubYoyugakuTokiShiyogaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalSubYoyugakuTokiShiyogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalSubYoyugakuTokiShiyogaku.Value = Nothing
        '
        'txtTotalSubYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(210, 1302)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Name = "txtTotalSubYoyugakuZenkikurikoshigaku"
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.TabIndex = 108
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalSubYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'txtTotalShichosonYoyugakuTokiShiyogaku
        '
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1263)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Name = "txtTotalShichosonYoyugakuTokiShiyogaku"
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.ReadOnly = True
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.TabIndex = 106
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.TabStop = False
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalShichosonYoyugakuTokiShiyogaku.Value = Nothing
        '
        'txtTotalShichosonYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(210, 1263)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Name = "txtTotalShichosonYoyugakuZenkikurikoshigaku"
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TabIndex = 105
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalShichosonYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'txtTotalDofukenYoyugakuTokiShiyogaku
        '
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1224)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Name = "txtTotalDofukenYoyugakuTokiShiyogaku"
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.ReadOnly = True
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.TabIndex = 103
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.TabStop = False
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalDofukenYoyugakuTokiShiyogaku.Value = Nothing
        '
        'txtTotalDofukenYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(210, 1224)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Name = "txtTotalDofukenYoyugakuZenkikurikoshigaku"
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TabIndex = 102
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalDofukenYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'txtTotalKokuzeiYoyugakuTokiShiyogaku
        '
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Location = New System.Drawing.Point(314, 1185)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Name = "txtTotalKokuzeiYoyugakuTokiShiyogaku"
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.TabIndex = 100
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalKokuzeiYoyugakuTokiShiyogaku.Value = Nothing
        '
        'txtTotalKokuzeiYoyugakuZenkikurikoshigaku
        '
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Location = New System.Drawing.Point(210, 1185)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Name = "txtTotalKokuzeiYoyugakuZenkikurikoshigaku"
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.ReadOnly = True
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TabIndex = 99
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TabStop = False
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalKokuzeiYoyugakuZenkikurikoshigaku.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(125, 389)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 1099)
        Me.JalnorexLine21.TabIndex = 1032
        Me.JalnorexLine21.TabStop = False
        '
        'lblSubTotal2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Bottom"
        Me.lblSubTotal2.Appearance = Appearance1
        Me.lblSubTotal2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTotal2.Location = New System.Drawing.Point(126, 1304)
        Me.lblSubTotal2.Name = "lblSubTotal2"
        Me.lblSubTotal2.Size = New System.Drawing.Size(56, 26)
        Me.lblSubTotal2.TabIndex = 1174
        Me.lblSubTotal2.Text = "(30)＋(31)＋(32)"
        '
        'lblSubTotal1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblSubTotal1.Appearance = Appearance2
        Me.lblSubTotal1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubTotal1.JustifyFull = True
        Me.lblSubTotal1.Location = New System.Drawing.Point(146, 1294)
        Me.lblSubTotal1.Name = "lblSubTotal1"
        Me.lblSubTotal1.Size = New System.Drawing.Size(19, 13)
        Me.lblSubTotal1.TabIndex = 1173
        Me.lblSubTotal1.Text = "計"
        '
        'JalnorexLine55
        '
        Me.JalnorexLine55.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine55.Location = New System.Drawing.Point(2, 1330)
        Me.JalnorexLine55.Name = "JalnorexLine55"
        Me.JalnorexLine55.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine55.TabIndex = 1172
        Me.JalnorexLine55.TabStop = False
        '
        'JalnorexLine56
        '
        Me.JalnorexLine56.LineType = JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine56.Location = New System.Drawing.Point(125, 1291)
        Me.JalnorexLine56.Name = "JalnorexLine56"
        Me.JalnorexLine56.Size = New System.Drawing.Size(391, 1)
        Me.JalnorexLine56.TabIndex = 1171
        Me.JalnorexLine56.TabStop = False
        '
        'txtTotalYoyugakuYokukiKurikoshigaku
        '
        Me.txtTotalYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(724, 1302)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Name = "txtTotalYoyugakuYokukiKurikoshigaku"
        Me.txtTotalYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.TabIndex = 114
        Me.txtTotalYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalYoyugakuYokukiKurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'lblSoto9
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSoto9.Appearance = Appearance3
        Me.lblSoto9.AutoSize = True
        Me.lblSoto9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSoto9.Location = New System.Drawing.Point(622, 1255)
        Me.lblSoto9.Name = "lblSoto9"
        Me.lblSoto9.Size = New System.Drawing.Size(17, 14)
        Me.lblSoto9.TabIndex = 1165
        Me.lblSoto9.Text = "外"
        '
        'txtTotalShichosonYoyugakuYokukiKurikoshigaku
        '
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1263)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Name = "txtTotalShichosonYoyugakuYokukiKurikoshigaku"
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.ReadOnly = True
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Size = New System.Drawing.Size(95, 21)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.TabIndex = 107
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.TabStop = False
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtTotalShichosonYoyugakuYokukiKurikoshigaku.Value = Nothing
        '
        'txtTotalDofukenYoyugakuYokukiKurikoshigaku
        '
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.BackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.ControlEffect = CType(2, GrapeCity.Win.Input.ControlEffect)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.DisabledBackColor = System.Drawing.Color.FromArgb(220, 210, 255)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTotalDofukenYoyugakuYokukiKurikoshigaku.Location = New System.Drawing.Point(417, 1224)
    End Sub
End Class
