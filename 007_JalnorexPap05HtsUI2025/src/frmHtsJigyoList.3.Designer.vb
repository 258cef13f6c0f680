Partial Class frmHtsJigyoList
    Inherits frmHtsNoufuListTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.TabIndex = 1957
        Me.JalnorexLine25.TabStop = False
        '
        'txtTodofukenminzei1
        '
        Me.txtTodofukenminzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTodofukenminzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei1.Location = New System.Drawing.Point(131, 142)
        Me.txtTodofukenminzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei1.Name = "txtTodofukenminzei1"
        Me.txtTodofukenminzei1.ReadOnly = True
        Me.txtTodofukenminzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei1.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei1.TabIndex = 24
        Me.txtTodofukenminzei1.TabStop = False
        Me.txtTodofukenminzei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTodofukenminzei1.Value = Nothing
        '
        'txtTodofukenminzei2
        '
        Me.txtTodofukenminzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTodofukenminzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTodofukenminzei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTodofukenminzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTodofukenminzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtTodofukenminzei2.Location = New System.Drawing.Point(247, 142)
        Me.txtTodofukenminzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTodofukenminzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTodofukenminzei2.Name = "txtTodofukenminzei2"
        Me.txtTodofukenminzei2.ReadOnly = True
        Me.txtTodofukenminzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTodofukenminzei2.Size = New System.Drawing.Size(111, 21)
        Me.txtTodofukenminzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTodofukenminzei2.TabIndex = 25
        Me.txtTodofukenminzei2.TabStop = False
        Me.txtTodofukenminzei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTodofukenminzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTodofukenminzei2.Value = Nothing
        '
        'lblTodofukenminzei
        '
        Appearance41.TextHAlignAsString = "Center"
        Appearance41.TextVAlignAsString = "Bottom"
        Me.lblTodofukenminzei.Appearance = Appearance41
        Me.lblTodofukenminzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTodofukenminzei.JustifyFull = True
        Me.lblTodofukenminzei.JustifyPaddingLeft = 5
        Me.lblTodofukenminzei.JustifyPaddingRight = 5
        Me.lblTodofukenminzei.Location = New System.Drawing.Point(18, 116)
        Me.lblTodofukenminzei.Name = "lblTodofukenminzei"
        Me.lblTodofukenminzei.Size = New System.Drawing.Size(110, 47)
        Me.lblTodofukenminzei.TabIndex = 1954
        Me.lblTodofukenminzei.Text = "道府県民税計"
        '
        'txtKintoWarigaku6
        '
        Me.txtKintoWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtKintoWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintoWarigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKintoWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku6.Location = New System.Drawing.Point(711, 94)
        Me.txtKintoWarigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku6.Name = "txtKintoWarigaku6"
        Me.txtKintoWarigaku6.ReadOnly = True
        Me.txtKintoWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku6.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku6.TabIndex = 3
        Me.txtKintoWarigaku6.Value = Nothing
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine21.Location = New System.Drawing.Point(593, 93)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine21.TabIndex = 1951
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine22.Location = New System.Drawing.Point(477, 93)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine22.TabIndex = 1950
        Me.JalnorexLine22.TabStop = False
        '
        'txtKintoWarigaku1
        '
        Me.txtKintoWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintoWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku1.Location = New System.Drawing.Point(131, 94)
        Me.txtKintoWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku1.Name = "txtKintoWarigaku1"
        Me.txtKintoWarigaku1.ReadOnly = True
        Me.txtKintoWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku1.TabIndex = 20
        Me.txtKintoWarigaku1.TabStop = False
        Me.txtKintoWarigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku1.Value = Nothing
        '
        'txtKintoWarigaku2
        '
        Me.txtKintoWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintoWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku2.Location = New System.Drawing.Point(247, 94)
        Me.txtKintoWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku2.Name = "txtKintoWarigaku2"
        Me.txtKintoWarigaku2.ReadOnly = True
        Me.txtKintoWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku2.TabIndex = 21
        Me.txtKintoWarigaku2.TabStop = False
        Me.txtKintoWarigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku2.Value = Nothing
        '
        'txtKintoWarigaku3
        '
        Me.txtKintoWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKintoWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKintoWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtKintoWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKintoWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKintoWarigaku3.Location = New System.Drawing.Point(363, 94)
        Me.txtKintoWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKintoWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKintoWarigaku3.Name = "txtKintoWarigaku3"
        Me.txtKintoWarigaku3.ReadOnly = True
        Me.txtKintoWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKintoWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtKintoWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKintoWarigaku3.TabIndex = 22
        Me.txtKintoWarigaku3.TabStop = False
        Me.txtKintoWarigaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKintoWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKintoWarigaku3.Value = Nothing
        '
        'lblKintoWarigaku
        '
        Appearance43.TextHAlignAsString = "Center"
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblKintoWarigaku.Appearance = Appearance43
        Me.lblKintoWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKintoWarigaku.JustifyFull = True
        Me.lblKintoWarigaku.JustifyPaddingLeft = 5
        Me.lblKintoWarigaku.JustifyPaddingRight = 5
        Me.lblKintoWarigaku.Location = New System.Drawing.Point(34, 93)
        Me.lblKintoWarigaku.Name = "lblKintoWarigaku"
        Me.lblKintoWarigaku.Size = New System.Drawing.Size(94, 23)
        Me.lblKintoWarigaku.TabIndex = 1945
        Me.lblKintoWarigaku.Text = "均等割額"
        '
        'txtHojinzeiWarigaku6
        '
        Me.txtHojinzeiWarigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtHojinzeiWarigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiWarigaku6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtHojinzeiWarigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku6.Location = New System.Drawing.Point(711, 70)
        Me.txtHojinzeiWarigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku6.Name = "txtHojinzeiWarigaku6"
        Me.txtHojinzeiWarigaku6.ReadOnly = True
        Me.txtHojinzeiWarigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku6.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku6.TabIndex = 2
        Me.txtHojinzeiWarigaku6.Value = Nothing
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine18.Location = New System.Drawing.Point(593, 69)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine18.TabIndex = 1943
        Me.JalnorexLine18.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Right
        Me.JalnorexLine19.Location = New System.Drawing.Point(477, 69)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(115, 23)
        Me.JalnorexLine19.TabIndex = 1942
        Me.JalnorexLine19.TabStop = False
        '
        'txtHojinzeiWarigaku1
        '
        Me.txtHojinzeiWarigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiWarigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku1.Location = New System.Drawing.Point(131, 70)
        Me.txtHojinzeiWarigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku1.Name = "txtHojinzeiWarigaku1"
        Me.txtHojinzeiWarigaku1.ReadOnly = True
        Me.txtHojinzeiWarigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku1.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku1.TabIndex = 16
        Me.txtHojinzeiWarigaku1.TabStop = False
        Me.txtHojinzeiWarigaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiWarigaku1.Value = Nothing
        '
        'txtHojinzeiWarigaku2
        '
        Me.txtHojinzeiWarigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiWarigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku2.Location = New System.Drawing.Point(247, 70)
        Me.txtHojinzeiWarigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku2.Name = "txtHojinzeiWarigaku2"
        Me.txtHojinzeiWarigaku2.ReadOnly = True
        Me.txtHojinzeiWarigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku2.TabIndex = 17
        Me.txtHojinzeiWarigaku2.TabStop = False
        Me.txtHojinzeiWarigaku2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiWarigaku2.Value = Nothing
        '
        'txtHojinzeiWarigaku3
        '
        Me.txtHojinzeiWarigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiWarigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiWarigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinzeiWarigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiWarigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiWarigaku3.Location = New System.Drawing.Point(363, 70)
        Me.txtHojinzeiWarigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiWarigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiWarigaku3.Name = "txtHojinzeiWarigaku3"
        Me.txtHojinzeiWarigaku3.ReadOnly = True
        Me.txtHojinzeiWarigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzeiWarigaku3.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiWarigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiWarigaku3.TabIndex = 18
        Me.txtHojinzeiWarigaku3.TabStop = False
        Me.txtHojinzeiWarigaku3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinzeiWarigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiWarigaku3.Value = Nothing
        '
        'lblHojinzeiWarigaku
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblHojinzeiWarigaku.Appearance = Appearance44
        Me.lblHojinzeiWarigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzeiWarigaku.JustifyFull = True
        Me.lblHojinzeiWarigaku.JustifyPaddingLeft = 5
        Me.lblHojinzeiWarigaku.JustifyPaddingRight = 5
        Me.lblHojinzeiWarigaku.Location = New System.Drawing.Point(34, 69)
        Me.lblHojinzeiWarigaku.Name = "lblHojinzeiWarigaku"
        Me.lblHojinzeiWarigaku.Size = New System.Drawing.Size(94, 23)
        Me.lblHojinzeiWarigaku.TabIndex = 1937
        Me.lblHojinzeiWarigaku.Text = "法人税割額"
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(34, 92)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(790, 1)
        Me.JalnorexLine20.TabIndex = 1938
        Me.JalnorexLine20.TabStop = False
        '
        'txtJigyozei6
        '
        Me.txtJigyozei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtJigyozei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtJigyozei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtJigyozei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei6.Location = New System.Drawing.Point(711, 22)
        Me.txtJigyozei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei6.Name = "txtJigyozei6"
        Me.txtJigyozei6.ReadOnly = True
        Me.txtJigyozei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei6.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei6.TabIndex = 0
        Me.txtJigyozei6.Value = Nothing
        '
        'JalnorexLine13
        '
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine13.Location = New System.Drawing.Point(33, 69)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine13.TabIndex = 1927
        Me.JalnorexLine13.TabStop = False
        '
        'lblJigyozei
        '
        Appearance45.TextHAlignAsString = "Center"
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblJigyozei.Appearance = Appearance45
        Me.lblJigyozei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei.JustifyFull = True
        Me.lblJigyozei.JustifyPaddingLeft = 5
        Me.lblJigyozei.JustifyPaddingRight = 5
        Me.lblJigyozei.Location = New System.Drawing.Point(18, 21)
        Me.lblJigyozei.Name = "lblJigyozei"
        Me.lblJigyozei.Size = New System.Drawing.Size(110, 23)
        Me.lblJigyozei.TabIndex = 1925
        Me.lblJigyozei.Text = "事業税"
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine11.Location = New System.Drawing.Point(17, 21)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(1, 143)
        Me.JalnorexLine11.TabIndex = 1924
        Me.JalnorexLine11.TabStop = False
        '
        'lblRaikiYoteiNofugaku2
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblRaikiYoteiNofugaku2.Appearance = Appearance46
        Me.lblRaikiYoteiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRaikiYoteiNofugaku2.JustifyFull = True
        Me.lblRaikiYoteiNofugaku2.JustifyPaddingLeft = 5
        Me.lblRaikiYoteiNofugaku2.JustifyPaddingRight = 5
        Me.lblRaikiYoteiNofugaku2.Location = New System.Drawing.Point(709, 3)
        Me.lblRaikiYoteiNofugaku2.Name = "lblRaikiYoteiNofugaku2"
        Me.lblRaikiYoteiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblRaikiYoteiNofugaku2.TabIndex = 1923
        Me.lblRaikiYoteiNofugaku2.Text = "来期予定納付額"
        '
        'lblSashihikiNofugaku2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblSashihikiNofugaku2.Appearance = Appearance47
        Me.lblSashihikiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiNofugaku2.JustifyFull = True
        Me.lblSashihikiNofugaku2.JustifyPaddingLeft = 10
        Me.lblSashihikiNofugaku2.JustifyPaddingRight = 10
        Me.lblSashihikiNofugaku2.Location = New System.Drawing.Point(593, 3)
        Me.lblSashihikiNofugaku2.Name = "lblSashihikiNofugaku2"
        Me.lblSashihikiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblSashihikiNofugaku2.TabIndex = 1922
        Me.lblSashihikiNofugaku2.Text = "差引納付額"
        '
        'lblMikomiNofugaku2
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblMikomiNofugaku2.Appearance = Appearance48
        Me.lblMikomiNofugaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMikomiNofugaku2.JustifyFull = True
        Me.lblMikomiNofugaku2.JustifyPaddingLeft = 10
        Me.lblMikomiNofugaku2.JustifyPaddingRight = 10
        Me.lblMikomiNofugaku2.Location = New System.Drawing.Point(477, 3)
        Me.lblMikomiNofugaku2.Name = "lblMikomiNofugaku2"
        Me.lblMikomiNofugaku2.Size = New System.Drawing.Size(115, 17)
        Me.lblMikomiNofugaku2.TabIndex = 1921
        Me.lblMikomiNofugaku2.Text = "見込納付額"

    End Sub

End Class
