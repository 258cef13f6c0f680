Option Strict On
Option Explicit On

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

#Region "Visual Basic Designer Generated Code"
    <DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        With Me.txtChihohojintokubetsuzei6
            .Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei6.Location = New System.Drawing.Point(711, 283)
            Me.txtChihohojintokubetsuzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei6.Name = "txtChihohojintokubetsuzei6"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei6.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei6.TabIndex = 0
            Me.txtChihohojintokubetsuzei6.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtChihohojintokubetsuzei5
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtChihohojintokubetsuzei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtChihohojintokubetsuzei5.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtChihohojintokubetsuzei5.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei5.Location = New System.Drawing.Point(595, 283)
            Me.txtChihohojintokubetsuzei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei5.Name = "txtChihohojintokubetsuzei5"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei5.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei5.TabIndex = 0
            Me.txtChihohojintokubetsuzei5.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtChihohojintokubetsuzei4
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtChihohojintokubetsuzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtChihohojintokubetsuzei4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtChihohojintokubetsuzei4.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei4.Location = New System.Drawing.Point(479, 283)
            Me.txtChihohojintokubetsuzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei4.Name = "txtChihohojintokubetsuzei4"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei4.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei4.TabIndex = 0
            Me.txtChihohojintokubetsuzei4.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtChihohojintokubetsuzei3
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtChihohojintokubetsuzei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtChihohojintokubetsuzei3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtChihohojintokubetsuzei3.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei3.Location = New System.Drawing.Point(363, 283)
            Me.txtChihohojintokubetsuzei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei3.Name = "txtChihohojintokubetsuzei3"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei3.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei3.TabIndex = 0
            Me.txtChihohojintokubetsuzei3.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtChihohojintokubetsuzei2
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtChihohojintokubetsuzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtChihohojintokubetsuzei2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtChihohojintokubetsuzei2.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei2.Location = New System.Drawing.Point(247, 283)
            Me.txtChihohojintokubetsuzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei2.Name = "txtChihohojintokubetsuzei2"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei2.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei2.TabIndex = 0
            Me.txtChihohojintokubetsuzei2.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtChihohojintokubetsuzei1
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtChihohojintokubetsuzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtChihohojintokubetsuzei1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtChihohojintokubetsuzei1.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtChihohojintokubetsuzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtChihohojintokubetsuzei1.Location = New System.Drawing.Point(131, 283)
            Me.txtChihohojintokubetsuzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtChihohojintokubetsuzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtChihohojintokubetsuzei1.Name = "txtChihohojintokubetsuzei1"
            .ReadOnly = True
            Me.txtChihohojintokubetsuzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtChihohojintokubetsuzei1.Size = New System.Drawing.Size(111, 21)
            Me.txtChihohojintokubetsuzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtChihohojintokubetsuzei1.TabIndex = 0
            Me.txtChihohojintokubetsuzei1.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        With Me.lblChihohojintokubetsuzei
            .Appearance = Appearance1
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            .JustifyPaddingLeft = 5
            .JustifyPaddingRight = 5
            .Location = New System.Drawing.Point(3, 267)
            .Name = "lblChihohojintokubetsuzei"
            .Size = New System.Drawing.Size(125, 40)
            .TabIndex = 2129
            .Text = "特別法人事業税"
        End With
        Me.JalnorexLine43.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine43.LineType = Framework.UI.JalnorexLine.LineTypes.DashPatternLine
        Me.JalnorexLine43.Location = New System.Drawing.Point(3, 307)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine43.TabIndex = 2128
        Me.JalnorexLine43.TabStop = False
        With Me.txtHojinzei4
            Me.txtHojinzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtHojinzei4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtHojinzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Me.txtHojinzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtHojinzei4.Location = New System.Drawing.Point(479, 17)
            Me.txtHojinzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtHojinzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtHojinzei4.Name = "txtHojinzei4"
            Me.txtHojinzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtHojinzei4.Size = New System.Drawing.Size(111, 21)
            Me.txtHojinzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtHojinzei4.TabIndex = 0
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtHojinzei4.Value = Nothing
        End With
        With Me.txtJigyozeiDofukenminzeiKei5_1
            .BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            Me.txtJigyozeiDofukenminzeiKei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtJigyozeiDofukenminzeiKei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtJigyozeiDofukenminzeiKei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
            .DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
            .DisabledForeColor = System.Drawing.Color.Black
            .DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            .DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            .Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtJigyozeiDofukenminzeiKei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
            Me.txtJigyozeiDofukenminzeiKei5_1.Location = New System.Drawing.Point(595, 417)
            Me.txtJigyozeiDofukenminzeiKei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtJigyozeiDofukenminzeiKei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtJigyozeiDofukenminzeiKei5_1.Name = "txtJigyozeiDofukenminzeiKei5_1"
            .ReadOnly = True
            Me.txtJigyozeiDofukenminzeiKei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtJigyozeiDofukenminzeiKei5_1.Size = New System.Drawing.Size(111, 21)
            Me.txtJigyozeiDofukenminzeiKei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtJigyozeiDofukenminzeiKei5_1.TabIndex = 0
            Me.txtJigyozeiDofukenminzeiKei5_1.TabStop = False
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            .Value = Nothing
        End With
        With Me.txtSpaceKingaku6
            Me.txtSpaceKingaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSpaceKingaku6.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtSpaceKingaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtSpaceKingaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku6.Location = New System.Drawing.Point(711, 731)
            Me.txtSpaceKingaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSpaceKingaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSpaceKingaku6.Name = "txtSpaceKingaku6"
            Me.txtSpaceKingaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtSpaceKingaku6.Size = New System.Drawing.Size(111, 21)
            Me.txtSpaceKingaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku6.TabIndex = 22
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSpaceKingaku6.Value = Nothing
        End With
        With Me.txtSpaceKingaku4
            Me.txtSpaceKingaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSpaceKingaku4.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtSpaceKingaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
            Me.txtSpaceKingaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtSpaceKingaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku4.Location = New System.Drawing.Point(479, 731)
            Me.txtSpaceKingaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSpaceKingaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSpaceKingaku4.Name = "txtSpaceKingaku4"
            Me.txtSpaceKingaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtSpaceKingaku4.Size = New System.Drawing.Size(111, 21)
            Me.txtSpaceKingaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku4.TabIndex = 21
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSpaceKingaku4.Value = Nothing
        End With
        With Me.txtSpaceKingaku3
            Me.txtSpaceKingaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSpaceKingaku3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtSpaceKingaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtSpaceKingaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku3.Location = New System.Drawing.Point(363, 731)
            Me.txtSpaceKingaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSpaceKingaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSpaceKingaku3.Name = "txtSpaceKingaku3"
            Me.txtSpaceKingaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtSpaceKingaku3.Size = New System.Drawing.Size(111, 21)
            Me.txtSpaceKingaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku3.TabIndex = 20
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSpaceKingaku3.Value = Nothing
        End With
        With Me.txtSpaceKingaku2
            Me.txtSpaceKingaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtSpaceKingaku2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtSpaceKingaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtSpaceKingaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtSpaceKingaku2.Location = New System.Drawing.Point(247, 731)
            Me.txtSpaceKingaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtSpaceKingaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtSpaceKingaku2.Name = "txtSpaceKingaku2"
            Me.txtSpaceKingaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtSpaceKingaku2.Size = New System.Drawing.Size(111, 21)
            Me.txtSpaceKingaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtSpaceKingaku2.TabIndex = 19
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtSpaceKingaku2.Value = Nothing
        End With
        With Me.txtTihoShohizei3
            Me.txtTihoShohizei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtTihoShohizei3.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtTihoShohizei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtTihoShohizei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtTihoShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtTihoShohizei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtTihoShohizei3.Location = New System.Drawing.Point(363, 654)
            Me.txtTihoShohizei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtTihoShohizei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtTihoShohizei3.Name = "txtTihoShohizei3"
            Me.txtTihoShohizei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtTihoShohizei3.Size = New System.Drawing.Size(111, 21)
            Me.txtTihoShohizei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtTihoShohizei3.TabIndex = 15
            .TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
            .TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
            Me.txtTihoShohizei3.Value = Nothing
        End With
        With Me.txtShohizei2
            Me.txtShohizei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
            Me.txtShohizei2.ClearAction = GrapeCity.Win.Input.ClearAction.Zero
            Me.txtShohizei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShohizei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
            Me.txtShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
            Me.txtShohizei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
            Me.txtShohizei2.Location = New System.Drawing.Point(247, 624)
            Me.txtShohizei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
            Me.txtShohizei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
            Me.txtShohizei2.Name = "txtShohizei2"
            Me.txtShohizei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H400, GrapeCity.Win.Input.KeyActions), CType(&H1, GrapeCity.Win.Input.KeyActions), CType(&H2, GrapeCity.Win.Input.KeyActions)})
            Me.txtShohizei2.Size = New System.Drawing.Size(111, 21)
            Me.txtShohizei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        End With
    End Sub
#End Region

End Class
