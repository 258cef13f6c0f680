Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Report.Engine
Imports GrapeCity.Win.BaseGrid
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart10()
        '
        'txtYokukiTotalTokubetsu3
        '
        Me.txtYokukiTotalTokubetsu3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtYokukiTotalTokubetsu3.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalTokubetsu3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsu3.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalTokubetsu3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalTokubetsu3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalTokubetsu3.Name = "txtYokukiTotalTokubetsu3"
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtYokukiTotalTokubetsu3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYokukiTotalTokubetsu3.Size = New System.Drawing.Size(20, 12)
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu3.TabIndex = 1991
        Me.txtYokukiTotalTokubetsu3.TabStop = False
        Me.txtYokukiTotalTokubetsu3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtYokukiTotalTokubetsu3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtYokukiTotalTokubetsu1
        '
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalTokubetsu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtYokukiTotalTokubetsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalTokubetsu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalTokubetsu1.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalTokubetsu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalTokubetsu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalTokubetsu1.Name = "txtYokukiTotalTokubetsu1"
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtYokukiTotalTokubetsu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYokukiTotalTokubetsu1.Size = New System.Drawing.Size(20, 12)
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalTokubetsu1.TabIndex = 1990
        Me.txtYokukiTotalTokubetsu1.TabStop = False
        Me.txtYokukiTotalTokubetsu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtYokukiTotalTokubetsu1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtYokukiTotalSogaku3
        '
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtYokukiTotalSogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalSogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogaku3.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalSogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalSogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalSogaku3.Name = "txtYokukiTotalSogaku3"
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtYokukiTotalSogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYokukiTotalSogaku3.Size = New System.Drawing.Size(20, 12)
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku3.TabIndex = 1989
        Me.txtYokukiTotalSogaku3.TabStop = False
        Me.txtYokukiTotalSogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtYokukiTotalSogaku3, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtYokukiTotalSogaku1
        '
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiTotalSogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtYokukiTotalSogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiTotalSogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiTotalSogaku1.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiTotalSogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiTotalSogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiTotalSogaku1.Name = "txtYokukiTotalSogaku1"
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtYokukiTotalSogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYokukiTotalSogaku1.Size = New System.Drawing.Size(20, 12)
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiTotalSogaku1.TabIndex = 1988
        Me.txtYokukiTotalSogaku1.TabStop = False
        Me.txtYokukiTotalSogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtYokukiTotalSogaku1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtYokukiKurikoshiSogaku
        '
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtYokukiKurikoshiSogaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtYokukiKurikoshiSogaku.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiKurikoshiSogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtYokukiKurikoshiSogaku.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiKurikoshiSogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtYokukiKurikoshiSogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtYokukiKurikoshiSogaku.Name = "txtYokukiKurikoshiSogaku"
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtYokukiKurikoshiSogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtYokukiKurikoshiSogaku.Size = New System.Drawing.Size(20, 12)
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtYokukiKurikoshiSogaku.TabIndex = 1987
        Me.txtYokukiKurikoshiSogaku.TabStop = False
        Me.txtYokukiKurikoshiSogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtYokukiKurikoshiSogaku, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtZenkiTogaiGetsusu
        '
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiTogaiGetsusu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtZenkiTogaiGetsusu.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTogaiGetsusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiTogaiGetsusu.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtZenkiTogaiGetsusu.Location = New System.Drawing.Point(28, 14)
        Me.txtZenkiTogaiGetsusu.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtZenkiTogaiGetsusu.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiTogaiGetsusu.Name = "txtZenkiTogaiGetsusu"
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtZenkiTogaiGetsusu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtZenkiTogaiGetsusu.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiTogaiGetsusu.TabIndex = 1986
        Me.txtZenkiTogaiGetsusu.TabStop = False
        Me.txtZenkiTogaiGetsusu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtZenkiTogaiGetsusu, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKaiteiKenkyuHi
        '
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiKenkyuHi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtKaiteiKenkyuHi.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiKenkyuHi.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiKenkyuHi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiKenkyuHi.Location = New System.Drawing.Point(28, 14)
        Me.txtKaiteiKenkyuHi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiKenkyuHi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiKenkyuHi.Name = "txtKaiteiKenkyuHi"
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtKaiteiKenkyuHi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKaiteiKenkyuHi.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiKenkyuHi.TabIndex = 1985
        Me.txtKaiteiKenkyuHi.TabStop = False
        Me.txtKaiteiKenkyuHi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtKaiteiKenkyuHi, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtSashihikiKenkyuHi2
        '
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKenkyuHi2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtSashihikiKenkyuHi2.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKenkyuHi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKenkyuHi2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiKenkyuHi2.Location = New System.Drawing.Point(28, 14)
        Me.txtSashihikiKenkyuHi2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKenkyuHi2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKenkyuHi2.Name = "txtSashihikiKenkyuHi2"
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtSashihikiKenkyuHi2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtSashihikiKenkyuHi2.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKenkyuHi2.TabIndex = 1984
        Me.txtSashihikiKenkyuHi2.TabStop = False
        Me.txtSashihikiKenkyuHi2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtSashihikiKenkyuHi2, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtSpecialShokyaku2
        '
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShokyaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtSpecialShokyaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShokyaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShokyaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShokyaku2.Location = New System.Drawing.Point(28, 14)
        Me.txtSpecialShokyaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShokyaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShokyaku2.Name = "txtSpecialShokyaku2"
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtSpecialShokyaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtSpecialShokyaku2.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShokyaku2.TabIndex = 1983
        Me.txtSpecialShokyaku2.TabStop = False
        Me.txtSpecialShokyaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtSpecialShokyaku2, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtSashihikiKenkyuHi1
        '
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiKenkyuHi1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtSashihikiKenkyuHi1.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKenkyuHi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiKenkyuHi1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiKenkyuHi1.Location = New System.Drawing.Point(28, 14)
        Me.txtSashihikiKenkyuHi1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiKenkyuHi1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiKenkyuHi1.Name = "txtSashihikiKenkyuHi1"
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtSashihikiKenkyuHi1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtSashihikiKenkyuHi1.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiKenkyuHi1.TabIndex = 1982
        Me.txtSashihikiKenkyuHi1.TabStop = False
        Me.txtSashihikiKenkyuHi1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtSashihikiKenkyuHi1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtSpecialShokyaku1
        '
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShokyaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtSpecialShokyaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShokyaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShokyaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShokyaku1.Location = New System.Drawing.Point(28, 14)
        Me.txtSpecialShokyaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShokyaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShokyaku1.Name = "txtSpecialShokyaku1"
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtSpecialShokyaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtSpecialShokyaku1.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShokyaku1.TabIndex = 1981
        Me.txtSpecialShokyaku1.TabStop = False
        Me.txtSpecialShokyaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtSpecialShokyaku1, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKyodoShikenTotal
        '
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.EditBase).BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKyodoShikenTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        Me.txtKyodoShikenTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.EditBase).DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.EditBase).DisabledForeColor = System.Drawing.Color.Black
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKyodoShikenTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKyodoShikenTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKyodoShikenTotal.Location = New System.Drawing.Point(28, 14)
        Me.txtKyodoShikenTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKyodoShikenTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKyodoShikenTotal.Name = "txtKyodoShikenTotal"
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.EditBase).ReadOnly = True
        Me.txtKyodoShikenTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
        Me.txtKyodoShikenTotal.Size = New System.Drawing.Size(24, 16)
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.Number).Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtKyodoShikenTotal.TabIndex = 1980
        Me.txtKyodoShikenTotal.TabStop = False
        Me.txtKyodoShikenTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        CType(Me.txtKyodoShikenTotal, GrapeCity.Win.Input.Number).Value = Nothing
        '
        'txtKenkyuNaiyo2
        '
        Me.txtKenkyuNaiyo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKenkyuNaiyo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKenkyuNaiyo2.HighlightText = True
        Me.txtKenkyuNaiyo2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKenkyuNaiyo2.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Off
        Me.txtKenkyuNaiyo2.IsScaleChanging = False
        Me.txtKenkyuNaiyo2.Location = New System.Drawing.Point(28, 14)
        Me.txtKenkyuNaiyo2.MaxLength = 30
        Me.txtKenkyuNaiyo2.MaxRow = 2
        Me.txtKenkyuNaiyo2.Name = "txtKenkyuNaiyo2"
        Me.txtKenkyuNaiyo2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKenkyuNaiyo2.Size = New System.Drawing.Size(24, 16)
        Me.txtKenkyuNaiyo2.TabIndex = 39
        Me.txtKenkyuNaiyo2.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtSpecialKyodoShiken2
        '
        Me.txtSpecialKyodoShiken2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        CType(Me.txtSpecialKyodoShiken2, GrapeCity.Win.Input.Number).ClearAction = GrapeCity.Win.Input.ClearAction.ReplaceWithValue
        CType(Me.txtSpecialKyodoShiken2, GrapeCity.Win.Input.Number).DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        CType(Me.txtSpecialKyodoShiken2, GrapeCity.Win.Input.Number).DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Never, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKyodoShiken2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKyodoShiken2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKyodoShiken2.Location = New System.Drawing.Point(28, 14)
        Me.txtSpecialKyodoShiken2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKyodoShiken2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKyodoShiken2.Name = "txtSpecialKyodoShiken2"
        Me.txtSpecialKyodoShiken2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.ShortcutKeyDefault, GrapeCity.Win.Input.KeyActions.MoveToNext, GrapeCity.Win.Input.KeyActions.MoveToPrevious})
    End Sub

End Class
