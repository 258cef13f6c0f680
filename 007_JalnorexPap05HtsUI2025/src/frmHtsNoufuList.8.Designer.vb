Partial Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    ''' <summary>
    ''' フォームのデザイナ上の初期設定を行います
    ''' </summary>
    ''' <remarks></remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance60 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance61 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtDofukenminzeiKei1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei1.TabIndex = 0
        Me.txtDofukenminzeiKei1.TabStop = False
        Me.txtDofukenminzeiKei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenminzeiKei1.Value = Nothing
        '
        'lblDofukenminzeiKei
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblDofukenminzeiKei.Appearance = Appearance2
        Me.lblDofukenminzeiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenminzeiKei.JustifyFull = True
        Me.lblDofukenminzeiKei.JustifyPaddingLeft = 5
        Me.lblDofukenminzeiKei.JustifyPaddingRight = 5
        Me.lblDofukenminzeiKei.Location = New System.Drawing.Point(3, 368)
        Me.lblDofukenminzeiKei.Name = "lblDofukenminzeiKei"
        Me.lblDofukenminzeiKei.Size = New System.Drawing.Size(125, 47)
        Me.lblDofukenminzeiKei.TabIndex = 2035
        Me.lblDofukenminzeiKei.Text = "道府県民税計"
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine25.Location = New System.Drawing.Point(3, 415)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine25.TabIndex = 2034
        Me.JalnorexLine25.TabStop = False
        '
        'txtDofukenminzeiKei5_2
        '
        Me.txtDofukenminzeiKei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenminzeiKei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei5_2.Location = New System.Drawing.Point(595, 393)
        Me.txtDofukenminzeiKei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei5_2.Name = "txtDofukenminzeiKei5_2"
        Me.txtDofukenminzeiKei5_2.ReadOnly = True
        Me.txtDofukenminzeiKei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenminzeiKei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei5_2.TabIndex = 0
        Me.txtDofukenminzeiKei5_2.TabStop = False
        Me.txtDofukenminzeiKei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenminzeiKei5_2.Value = Nothing
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine26.Location = New System.Drawing.Point(592, 391)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine26.TabIndex = 2032
        Me.JalnorexLine26.TabStop = False
        '
        'txtDofukenminzeiKei5_1
        '
        Me.txtDofukenminzeiKei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenminzeiKei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenminzeiKei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenminzeiKei5_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenminzeiKei5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenminzeiKei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenminzeiKei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenminzeiKei5_1.Location = New System.Drawing.Point(595, 369)
        Me.txtDofukenminzeiKei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenminzeiKei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenminzeiKei5_1.Name = "txtDofukenminzeiKei5_1"
        Me.txtDofukenminzeiKei5_1.ReadOnly = True
        Me.txtDofukenminzeiKei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenminzeiKei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenminzeiKei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenminzeiKei5_1.TabIndex = 0
        Me.txtDofukenminzeiKei5_1.TabStop = False
        Me.txtDofukenminzeiKei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenminzeiKei5_1.Value = Nothing
        '
        'txtDofukenKintoWarigaku4
        '
        Me.txtDofukenKintoWarigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKintoWarigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenKintoWarigaku4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKintoWarigaku4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKintoWarigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenKintoWarigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku4.Location = New System.Drawing.Point(711, 342)
        Me.txtDofukenKintoWarigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKintoWarigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKintoWarigaku4.Name = "txtDofukenKintoWarigaku4"
        Me.txtDofukenKintoWarigaku4.ReadOnly = True
        Me.txtDofukenKintoWarigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKintoWarigaku4.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenKintoWarigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku4.TabIndex = 0
        Me.txtDofukenKintoWarigaku4.TabStop = False
        Me.txtDofukenKintoWarigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenKintoWarigaku4.Value = Nothing
        '
        'txtDofukenHojinzeiWarigaku6
        '
        Me.txtDofukenHojinzeiWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenHojinzeiWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenHojinzeiWarigaku6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenHojinzeiWarigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenHojinzeiWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenHojinzeiWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku6.Location = New System.Drawing.Point(711, 312)
        Me.txtDofukenHojinzeiWarigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenHojinzeiWarigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenHojinzeiWarigaku6.Name = "txtDofukenHojinzeiWarigaku6"
        Me.txtDofukenHojinzeiWarigaku6.ReadOnly = True
        Me.txtDofukenHojinzeiWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenHojinzeiWarigaku6.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenHojinzeiWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku6.TabIndex = 0
        Me.txtDofukenHojinzeiWarigaku6.TabStop = False
        Me.txtDofukenHojinzeiWarigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenHojinzeiWarigaku6.Value = Nothing
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagBR
        Me.JalnorexLine23.Location = New System.Drawing.Point(593, 308)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(115, 59)
        Me.JalnorexLine23.TabIndex = 2028
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.DiagBR
        Me.JalnorexLine22.Location = New System.Drawing.Point(477, 308)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(115, 59)
        Me.JalnorexLine22.TabIndex = 2027
        Me.JalnorexLine22.TabStop = False
        '
        'txtDofukenKintoWarigaku3
        '
        Me.txtDofukenKintoWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKintoWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenKintoWarigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKintoWarigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKintoWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenKintoWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku3.Location = New System.Drawing.Point(363, 342)
        Me.txtDofukenKintoWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKintoWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKintoWarigaku3.Name = "txtDofukenKintoWarigaku3"
        Me.txtDofukenKintoWarigaku3.ReadOnly = True
        Me.txtDofukenKintoWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKintoWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenKintoWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku3.TabIndex = 0
        Me.txtDofukenKintoWarigaku3.TabStop = False
        Me.txtDofukenKintoWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenKintoWarigaku3.Value = Nothing
        '
        'txtDofukenKintoWarigaku2
        '
        Me.txtDofukenKintoWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKintoWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenKintoWarigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKintoWarigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKintoWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenKintoWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku2.Location = New System.Drawing.Point(247, 342)
        Me.txtDofukenKintoWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKintoWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKintoWarigaku2.Name = "txtDofukenKintoWarigaku2"
        Me.txtDofukenKintoWarigaku2.ReadOnly = True
        Me.txtDofukenKintoWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKintoWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenKintoWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku2.TabIndex = 0
        Me.txtDofukenKintoWarigaku2.TabStop = False
        Me.txtDofukenKintoWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenKintoWarigaku2.Value = Nothing
        '
        'txtDofukenKintoWarigaku1
        '
        Me.txtDofukenKintoWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKintoWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenKintoWarigaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenKintoWarigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenKintoWarigaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenKintoWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenKintoWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenKintoWarigaku1.Location = New System.Drawing.Point(131, 342)
        Me.txtDofukenKintoWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKintoWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKintoWarigaku1.Name = "txtDofukenKintoWarigaku1"
        Me.txtDofukenKintoWarigaku1.ReadOnly = True
        Me.txtDofukenKintoWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKintoWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenKintoWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKintoWarigaku1.TabIndex = 0
        Me.txtDofukenKintoWarigaku1.TabStop = False
        Me.txtDofukenKintoWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenKintoWarigaku1.Value = Nothing
        '
        'lblDofukenKintoWarigaku
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblDofukenKintoWarigaku.Appearance = Appearance49
        Me.lblDofukenKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenKintoWarigaku.JustifyFull = True
        Me.lblDofukenKintoWarigaku.JustifyPaddingLeft = 5
        Me.lblDofukenKintoWarigaku.JustifyPaddingRight = 5
        Me.lblDofukenKintoWarigaku.Location = New System.Drawing.Point(18, 338)
        Me.lblDofukenKintoWarigaku.Name = "lblDofukenKintoWarigaku"
        Me.lblDofukenKintoWarigaku.Size = New System.Drawing.Size(110, 29)
        Me.lblDofukenKintoWarigaku.TabIndex = 2022
        Me.lblDofukenKintoWarigaku.Text = "均等割額"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine21.Location = New System.Drawing.Point(18, 367)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine21.TabIndex = 2023
        Me.JalnorexLine21.TabStop = False
        '
        'txtDofukenHojinzeiWarigaku3
        '
        Me.txtDofukenHojinzeiWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenHojinzeiWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenHojinzeiWarigaku3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenHojinzeiWarigaku3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenHojinzeiWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenHojinzeiWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku3.Location = New System.Drawing.Point(363, 312)
        Me.txtDofukenHojinzeiWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenHojinzeiWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenHojinzeiWarigaku3.Name = "txtDofukenHojinzeiWarigaku3"
        Me.txtDofukenHojinzeiWarigaku3.ReadOnly = True
        Me.txtDofukenHojinzeiWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenHojinzeiWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenHojinzeiWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku3.TabIndex = 0
        Me.txtDofukenHojinzeiWarigaku3.TabStop = False
        Me.txtDofukenHojinzeiWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenHojinzeiWarigaku3.Value = Nothing
        '
        'txtDofukenHojinzeiWarigaku2
        '
        Me.txtDofukenHojinzeiWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenHojinzeiWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenHojinzeiWarigaku2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenHojinzeiWarigaku2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenHojinzeiWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenHojinzeiWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku2.Location = New System.Drawing.Point(247, 312)
        Me.txtDofukenHojinzeiWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenHojinzeiWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenHojinzeiWarigaku2.Name = "txtDofukenHojinzeiWarigaku2"
        Me.txtDofukenHojinzeiWarigaku2.ReadOnly = True
        Me.txtDofukenHojinzeiWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenHojinzeiWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenHojinzeiWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku2.TabIndex = 0
        Me.txtDofukenHojinzeiWarigaku2.TabStop = False
        Me.txtDofukenHojinzeiWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenHojinzeiWarigaku2.Value = Nothing
        '
        'txtDofukenHojinzeiWarigaku1
        '
        Me.txtDofukenHojinzeiWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenHojinzeiWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtDofukenHojinzeiWarigaku1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDofukenHojinzeiWarigaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtDofukenHojinzeiWarigaku1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtDofukenHojinzeiWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtDofukenHojinzeiWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtDofukenHojinzeiWarigaku1.Location = New System.Drawing.Point(131, 312)
        Me.txtDofukenHojinzeiWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenHojinzeiWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenHojinzeiWarigaku1.Name = "txtDofukenHojinzeiWarigaku1"
        Me.txtDofukenHojinzeiWarigaku1.ReadOnly = True
        Me.txtDofukenHojinzeiWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenHojinzeiWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtDofukenHojinzeiWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenHojinzeiWarigaku1.TabIndex = 0
        Me.txtDofukenHojinzeiWarigaku1.TabStop = False
        Me.txtDofukenHojinzeiWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Inherit
        Me.txtDofukenHojinzeiWarigaku1.Value = Nothing
        '
        'lblDofukenHojinzeiWarigaku
        '
        Appearance60.TextHAlignAsString = "Center"
        Appearance60.TextVAlignAsString = "Middle"
        Me.lblDofukenHojinzeiWarigaku.Appearance = Appearance60
        Me.lblDofukenHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDofukenHojinzeiWarigaku.JustifyFull = True
        Me.lblDofukenHojinzeiWarigaku.JustifyPaddingLeft = 5
        Me.lblDofukenHojinzeiWarigaku.JustifyPaddingRight = 5
        Me.lblDofukenHojinzeiWarigaku.Location = New System.Drawing.Point(18, 308)
        Me.lblDofukenHojinzeiWarigaku.Name = "lblDofukenHojinzeiWarigaku"
        Me.lblDofukenHojinzeiWarigaku.Size = New System.Drawing.Size(110, 29)
        Me.lblDofukenHojinzeiWarigaku.TabIndex = 2017
        Me.lblDofukenHojinzeiWarigaku.Text = "法人税割額"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Dotted
        Me.JalnorexLine20.Location = New System.Drawing.Point(129, 337)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(695, 1)
        Me.JalnorexLine20.TabIndex = 2018
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.WarigakuNagare
        Me.JalnorexLine18.Location = New System.Drawing.Point(17, 307)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(1, 61)
        Me.JalnorexLine18.TabIndex = 2011
        Me.JalnorexLine18.TabStop = False
        '
        'lblEn3_1
        '
        Appearance61.TextHAlignAsString = "Center"
        Appearance61.TextVAlignAsString = "Middle"
        Me.lblEn3_1.Appearance = Appearance61
        Me.lblEn3_1.AutoSize = True
        Me.lblEn3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3_1.Location = New System.Drawing.Point(574, 2)
        Me.lblEn3_1.Name = "lblEn3_1"
        Me.lblEn3_1.Size = New System.Drawing.Size(18, 15)
        Me.lblEn3_1.TabIndex = 2010
        Me.lblEn3_1.Text = "円"
        '
        'txtJigyozei4
        '
        Me.txtJigyozei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei4.ClearAction = GrapeCity.Win.Input.ClearAction.EmptyString
        Me.txtJigyozei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Far, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei4.Location = New System.Drawing.Point(479, 243)
        Me.txtJigyozei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
