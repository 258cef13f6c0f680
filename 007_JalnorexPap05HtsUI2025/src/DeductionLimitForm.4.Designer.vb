Imports Jalnorex.Pap05.Framework.UI
Imports GrapeCity.Win.Input

Partial Public Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。 
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtKojoGendogakuOverTokiShiyogaku1
        '
        Me.txtKojoGendogakuOverTokiShiyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku1.Location = New System.Drawing.Point(622, 560)
        Me.txtKojoGendogakuOverTokiShiyogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku1.Name = "txtKojoGendogakuOverTokiShiyogaku1"
        Me.txtKojoGendogakuOverTokiShiyogaku1.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtKojoGendogakuOverTokiShiyogaku1.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku1.TabIndex = 23
        Me.txtKojoGendogakuOverTokiShiyogaku1.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojoGendogakuOverTokiShiyogaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverTokiShiyogaku1.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto1
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Location = New System.Drawing.Point(622, 533)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Name = "txtKojoGendogakuOverTokiShiyogakuSoto1"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.TabIndex = 22
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoGendogakuOverTokiShiyogakuSoto1.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku6
        '
        Me.txtShichosonYoyugakuTokiShiyogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuTokiShiyogaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtShichosonYoyugakuTokiShiyogaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku6.Location = New System.Drawing.Point(314, 1145)
        Me.txtShichosonYoyugakuTokiShiyogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku6.Name = "txtShichosonYoyugakuTokiShiyogaku6"
        Me.txtShichosonYoyugakuTokiShiyogaku6.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtShichosonYoyugakuTokiShiyogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku6.TabIndex = 93
        Me.txtShichosonYoyugakuTokiShiyogaku6.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtShichosonYoyugakuTokiShiyogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuTokiShiyogaku6.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku6
        '
        Me.txtDofukenYoyugakuTokiShiyogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuTokiShiyogaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtDofukenYoyugakuTokiShiyogaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku6.Location = New System.Drawing.Point(314, 1107)
        Me.txtDofukenYoyugakuTokiShiyogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku6.Name = "txtDofukenYoyugakuTokiShiyogaku6"
        Me.txtDofukenYoyugakuTokiShiyogaku6.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtDofukenYoyugakuTokiShiyogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku6.TabIndex = 90
        Me.txtDofukenYoyugakuTokiShiyogaku6.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenYoyugakuTokiShiyogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuTokiShiyogaku6.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku6
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Location = New System.Drawing.Point(314, 1067)
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Name = "txtKokuzeiYoyugakuTokiShiyogaku6"
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.TabIndex = 87
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuTokiShiyogaku6.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku5
        '
        Me.txtShichosonYoyugakuTokiShiyogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuTokiShiyogaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtShichosonYoyugakuTokiShiyogaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku5.Location = New System.Drawing.Point(314, 1029)
        Me.txtShichosonYoyugakuTokiShiyogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku5.Name = "txtShichosonYoyugakuTokiShiyogaku5"
        Me.txtShichosonYoyugakuTokiShiyogaku5.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtShichosonYoyugakuTokiShiyogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku5.TabIndex = 78
        Me.txtShichosonYoyugakuTokiShiyogaku5.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtShichosonYoyugakuTokiShiyogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuTokiShiyogaku5.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku5
        '
        Me.txtDofukenYoyugakuTokiShiyogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuTokiShiyogaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtDofukenYoyugakuTokiShiyogaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku5.Location = New System.Drawing.Point(314, 990)
        Me.txtDofukenYoyugakuTokiShiyogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku5.Name = "txtDofukenYoyugakuTokiShiyogaku5"
        Me.txtDofukenYoyugakuTokiShiyogaku5.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtDofukenYoyugakuTokiShiyogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku5.TabIndex = 75
        Me.txtDofukenYoyugakuTokiShiyogaku5.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenYoyugakuTokiShiyogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuTokiShiyogaku5.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku5
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Location = New System.Drawing.Point(314, 950)
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Name = "txtKokuzeiYoyugakuTokiShiyogaku5"
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.TabIndex = 72
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuTokiShiyogaku5.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku4
        '
        Me.txtShichosonYoyugakuTokiShiyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuTokiShiyogaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtShichosonYoyugakuTokiShiyogaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku4.Location = New System.Drawing.Point(314, 911)
        Me.txtShichosonYoyugakuTokiShiyogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku4.Name = "txtShichosonYoyugakuTokiShiyogaku4"
        Me.txtShichosonYoyugakuTokiShiyogaku4.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtShichosonYoyugakuTokiShiyogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtShichosonYoyugakuTokiShiyogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku4.TabIndex = 63
        Me.txtShichosonYoyugakuTokiShiyogaku4.TabStop = False
        Me.txtShichosonYoyugakuTokiShiyogaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtShichosonYoyugakuTokiShiyogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtShichosonYoyugakuTokiShiyogaku4.Value = Nothing
        '
        'txtDofukenYoyugakuTokiShiyogaku4
        '
        Me.txtDofukenYoyugakuTokiShiyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtDofukenYoyugakuTokiShiyogaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtDofukenYoyugakuTokiShiyogaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenYoyugakuTokiShiyogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenYoyugakuTokiShiyogaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenYoyugakuTokiShiyogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenYoyugakuTokiShiyogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenYoyugakuTokiShiyogaku4.Location = New System.Drawing.Point(314, 873)
        Me.txtDofukenYoyugakuTokiShiyogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenYoyugakuTokiShiyogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenYoyugakuTokiShiyogaku4.Name = "txtDofukenYoyugakuTokiShiyogaku4"
        Me.txtDofukenYoyugakuTokiShiyogaku4.ReadOnly = True
        Me.txtDofukenYoyugakuTokiShiyogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtDofukenYoyugakuTokiShiyogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtDofukenYoyugakuTokiShiyogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenYoyugakuTokiShiyogaku4.TabIndex = 60
        Me.txtDofukenYoyugakuTokiShiyogaku4.TabStop = False
        Me.txtDofukenYoyugakuTokiShiyogaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtDofukenYoyugakuTokiShiyogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtDofukenYoyugakuTokiShiyogaku4.Value = Nothing
        '
        'txtKokuzeiYoyugakuTokiShiyogaku4
        '
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Location = New System.Drawing.Point(314, 833)
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Name = "txtKokuzeiYoyugakuTokiShiyogaku4"
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.ReadOnly = True
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.TabIndex = 57
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.TabStop = False
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKokuzeiYoyugakuTokiShiyogaku4.Value = Nothing
        '
        'txtShichosonYoyugakuTokiShiyogaku3
        '
        Me.txtShichosonYoyugakuTokiShiyogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Value
        Me.txtShichosonYoyugakuTokiShiyogaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Normal
        Me.txtShichosonYoyugakuTokiShiyogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShichosonYoyugakuTokiShiyogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShichosonYoyugakuTokiShiyogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShichosonYoyugakuTokiShiyogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Visible, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonYoyugakuTokiShiyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonYoyugakuTokiShiyogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShichosonYoyugakuTokiShiyogaku3.Location = New System.Drawing.Point(314, 794)
        Me.txtShichosonYoyugakuTokiShiyogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonYoyugakuTokiShiyogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonYoyugakuTokiShiyogaku3.Name = "txtShichosonYoyugakuTokiShiyogaku3"
        Me.txtShichosonYoyugakuTokiShiyogaku3.ReadOnly = True
        Me.txtShichosonYoyugakuTokiShiyogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.LineFeed, GrapeCity.Win.Input.KeyActions.LineFeedBack})
    End Sub

End Class
