Imports Jalnorex.Pap05.Hts.UI2025
Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Class frmHtsB06x03
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtKojoGendogakuHojinzei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuHojinzei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuHojinzei.Name = "txtKojoGendogakuHojinzei"
        Me.txtKojoGendogakuHojinzei.ReadOnly = True
        Me.txtKojoGendogakuHojinzei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuHojinzei.Size = New System.Drawing.Size(124, 20)
        Me.txtKojoGendogakuHojinzei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuHojinzei.TabIndex = 0
        Me.txtKojoGendogakuHojinzei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuHojinzei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuHojinzei.Value = Nothing
        '
        'lblKojoGendogaku
        '
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKojoGendogaku.Appearance = Appearance1
        Me.lblKojoGendogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoGendogaku.Location = New System.Drawing.Point(4, 49)
        Me.lblKojoGendogaku.Name = "lblKojoGendogaku"
        Me.lblKojoGendogaku.Size = New System.Drawing.Size(16, 230)
        Me.lblKojoGendogaku.TabIndex = 1273
        Me.lblKojoGendogaku.Text = "控　　除　　限　　度　　額　　等"
        Me.lblKojoGendogaku.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'lblKojoYoyuGaku
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoYoyuGaku.Appearance = Appearance2
        Me.lblKojoYoyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.lblKojoYoyuGaku.Location = New System.Drawing.Point(416, 79)
        Me.lblKojoYoyuGaku.Name = "lblKojoYoyuGaku"
        Me.lblKojoYoyuGaku.Size = New System.Drawing.Size(14, 170)
        Me.lblKojoYoyuGaku.TabIndex = 1272
        Me.lblKojoYoyuGaku.Text = "控　　除　　余　　裕　　額"
        Me.lblKojoYoyuGaku.TextRenderingMode = Infragistics.Win.TextRenderingMode.GDIPlus
        '
        'txtKojoGendogakuOverTokiShiyogaku6
        '
        Me.txtKojoGendogakuOverTokiShiyogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku6.Location = New System.Drawing.Point(622, 1145)
        Me.txtKojoGendogakuOverTokiShiyogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku6.Name = "txtKojoGendogakuOverTokiShiyogaku6"
        Me.txtKojoGendogakuOverTokiShiyogaku6.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogaku6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku6.TabIndex = 97
        Me.txtKojoGendogakuOverTokiShiyogaku6.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogaku6.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto6
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Location = New System.Drawing.Point(622, 1119)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Name = "txtKojoGendogakuOverTokiShiyogakuSoto6"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.TabIndex = 96
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogakuSoto6.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogaku5
        '
        Me.txtKojoGendogakuOverTokiShiyogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku5.Location = New System.Drawing.Point(622, 1029)
        Me.txtKojoGendogakuOverTokiShiyogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku5.Name = "txtKojoGendogakuOverTokiShiyogaku5"
        Me.txtKojoGendogakuOverTokiShiyogaku5.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogaku5.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku5.TabIndex = 82
        Me.txtKojoGendogakuOverTokiShiyogaku5.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogaku5.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto5
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Location = New System.Drawing.Point(622, 1002)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Name = "txtKojoGendogakuOverTokiShiyogakuSoto5"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.TabIndex = 81
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogakuSoto5.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogaku4
        '
        Me.txtKojoGendogakuOverTokiShiyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku4.Location = New System.Drawing.Point(622, 911)
        Me.txtKojoGendogakuOverTokiShiyogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku4.Name = "txtKojoGendogakuOverTokiShiyogaku4"
        Me.txtKojoGendogakuOverTokiShiyogaku4.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogaku4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku4.TabIndex = 67
        Me.txtKojoGendogakuOverTokiShiyogaku4.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogaku4.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto4
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Location = New System.Drawing.Point(622, 885)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Name = "txtKojoGendogakuOverTokiShiyogakuSoto4"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.TabIndex = 66
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogakuSoto4.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogaku3
        '
        Me.txtKojoGendogakuOverTokiShiyogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku3.Location = New System.Drawing.Point(622, 794)
        Me.txtKojoGendogakuOverTokiShiyogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku3.Name = "txtKojoGendogakuOverTokiShiyogaku3"
        Me.txtKojoGendogakuOverTokiShiyogaku3.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogaku3.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku3.TabIndex = 52
        Me.txtKojoGendogakuOverTokiShiyogaku3.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogaku3.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto3
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Location = New System.Drawing.Point(622, 767)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Name = "txtKojoGendogakuOverTokiShiyogakuSoto3"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.TabIndex = 51
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogakuSoto3.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogaku2
        '
        Me.txtKojoGendogakuOverTokiShiyogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku2.Location = New System.Drawing.Point(622, 678)
        Me.txtKojoGendogakuOverTokiShiyogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogaku2.Name = "txtKojoGendogakuOverTokiShiyogaku2"
        Me.txtKojoGendogakuOverTokiShiyogaku2.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogaku2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogaku2.TabIndex = 37
        Me.txtKojoGendogakuOverTokiShiyogaku2.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogaku2.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogakuSoto2
        '
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Location = New System.Drawing.Point(622, 651)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Name = "txtKojoGendogakuOverTokiShiyogakuSoto2"
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.ReadOnly = True
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Size = New System.Drawing.Size(95, 21)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.TabIndex = 36
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.TabStop = False
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKojoGendogakuOverTokiShiyogakuSoto2.Value = Nothing
        '
        'txtKojoGendogakuOverTokiShiyogaku1
        '
        Me.txtKojoGendogakuOverTokiShiyogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoGendogakuOverTokiShiyogaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKojoGendogakuOverTokiShiyogaku1.ControlEffect = GrapeCity.Win.Input.ControlEffect.Simple
        Me.txtKojoGendogakuOverTokiShiyogaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoGendogakuOverTokiShiyogaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoGendogakuOverTokiShiyogaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoGendogakuOverTokiShiyogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoGendogakuOverTokiShiyogaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inner, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    End Sub
End Class
End Namespace
