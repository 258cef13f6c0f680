Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim appHojinzeiKeiSumCaption As New Infragistics.Win.Appearance()
        Dim appChihoHojinKojoCaption As New Infragistics.Win.Appearance()
        Dim appChihoHojinKojo As New Infragistics.Win.Appearance()
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.txtHojinzei2)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.txtHojinzei1)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.lblHojinzei)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine8)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine7)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine6)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine5)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine4)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine3)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine10)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.JalnorexLine12)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.lblJigyozeiDofukenminzeiKei)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.txtShohizei3)
        Me.pnlNofuZeigakuItiran2.Controls.Add(Me.txtTihoShohizei2)
        Me.pnlNofuZeigakuItiran2.Location = New System.Drawing.Point(4, 60)
        Me.pnlNofuZeigakuItiran2.Name = "pnlNofuZeigakuItiran2"
        Me.pnlNofuZeigakuItiran2.Size = New System.Drawing.Size(845, 230)
        Me.pnlNofuZeigakuItiran2.TabIndex = 116
        '
        'txtShohizeiTou4
        '
        Me.txtShohizeiTou4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizeiTou4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtShohizeiTou4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShohizeiTou4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtShohizeiTou4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtShohizeiTou4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtShohizeiTou4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizeiTou4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtShohizeiTou4.Location = New System.Drawing.Point(479, 690)
        Me.txtShohizeiTou4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizeiTou4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizeiTou4.Name = "txtShohizeiTou4"
        Me.txtShohizeiTou4.ReadOnly = True
        Me.txtShohizeiTou4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtShohizeiTou4.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizeiTou4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizeiTou4.TabIndex = 0
        Me.txtShohizeiTou4.TabStop = False
        Me.txtShohizeiTou4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizeiTou4.Value = Nothing
        '
        'txtTihoShohizei4
        '
        Me.txtTihoShohizei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTihoShohizei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtTihoShohizei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTihoShohizei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei4.Location = New System.Drawing.Point(479, 654)
        Me.txtTihoShohizei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTihoShohizei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTihoShohizei4.Name = "txtTihoShohizei4"
        Me.txtTihoShohizei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtTihoShohizei4.Size = New System.Drawing.Size(111, 21)
        Me.txtTihoShohizei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei4.TabIndex = 16
        Me.txtTihoShohizei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTihoShohizei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTihoShohizei4.Value = Nothing
        '
        'txtShohizei4
        '
        Me.txtShohizei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtShohizei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei4.Location = New System.Drawing.Point(479, 624)
        Me.txtShohizei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizei4.Name = "txtShohizei4"
        Me.txtShohizei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtShohizei4.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei4.TabIndex = 12
        Me.txtShohizei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShohizei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei4.Value = Nothing
        '
        'JalnorexLine83
        '
        Me.JalnorexLine83.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalMiddle
        Me.JalnorexLine83.Location = New System.Drawing.Point(360, 202)
        Me.JalnorexLine83.Name = "JalnorexLine83"
        Me.JalnorexLine83.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine83.TabIndex = 2181
        Me.JalnorexLine83.TabStop = False
        '
        'txtHojinzeiKei3_2
        '
        Me.txtHojinzeiKei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzeiKei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtHojinzeiKei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzeiKei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzeiKei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzeiKei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzeiKei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzeiKei3_2.Location = New System.Drawing.Point(363, 180)
        Me.txtHojinzeiKei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzeiKei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzeiKei3_2.Name = "txtHojinzeiKei3_2"
        Me.txtHojinzeiKei3_2.ReadOnly = True
        Me.txtHojinzeiKei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtHojinzeiKei3_2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzeiKei3_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzeiKei3_2.TabIndex = 0
        Me.txtHojinzeiKei3_2.TabStop = False
        Me.txtHojinzeiKei3_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzeiKei3_2.Value = Nothing
        '
        'txtChihoHojinZei6
        '
        Me.txtChihoHojinZei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei6.Location = New System.Drawing.Point(711, 105)
        Me.txtChihoHojinZei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei6.Name = "txtChihoHojinZei6"
        Me.txtChihoHojinZei6.ReadOnly = True
        Me.txtChihoHojinZei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei6.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei6.TabIndex = 5
        Me.txtChihoHojinZei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei6.Value = Nothing
        '
        'txtChihoHojinZei5
        '
        Me.txtChihoHojinZei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei5.Location = New System.Drawing.Point(595, 105)
        Me.txtChihoHojinZei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei5.Name = "txtChihoHojinZei5"
        Me.txtChihoHojinZei5.ReadOnly = True
        Me.txtChihoHojinZei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei5.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei5.TabIndex = 4
        Me.txtChihoHojinZei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei5.Value = Nothing
        '
        'txtChihoHojinZei3
        '
        Me.txtChihoHojinZei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei3.Location = New System.Drawing.Point(363, 105)
        Me.txtChihoHojinZei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei3.Name = "txtChihoHojinZei3"
        Me.txtChihoHojinZei3.ReadOnly = True
        Me.txtChihoHojinZei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei3.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei3.TabIndex = 2
        Me.txtChihoHojinZei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei3.Value = Nothing
        '
        'txtChihoHojinZeiKojo3
        '
        Me.txtChihoHojinZeiKojo3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZeiKojo3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiKojo3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZeiKojo3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZeiKojo3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo3.Location = New System.Drawing.Point(363, 153)
        Me.txtChihoHojinZeiKojo3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiKojo3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiKojo3.Name = "txtChihoHojinZeiKojo3"
        Me.txtChihoHojinZeiKojo3.ReadOnly = True
        Me.txtChihoHojinZeiKojo3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZeiKojo3.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZeiKojo3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo3.TabIndex = 7
        Me.txtChihoHojinZeiKojo3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZeiKojo3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiKojo3.Value = Nothing
        '
        'txtChihoHojinZei2
        '
        Me.txtChihoHojinZei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei2.Location = New System.Drawing.Point(247, 105)
        Me.txtChihoHojinZei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei2.Name = "txtChihoHojinZei2"
        Me.txtChihoHojinZei2.ReadOnly = True
        Me.txtChihoHojinZei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei2.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei2.TabIndex = 1
        Me.txtChihoHojinZei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei2.Value = Nothing
        '
        'txtChihoHojinZei4
        '
        Me.txtChihoHojinZei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChihoHojinZei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZei4.Location = New System.Drawing.Point(479, 105)
        Me.txtChihoHojinZei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei4.Name = "txtChihoHojinZei4"
        Me.txtChihoHojinZei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei4.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei4.TabIndex = 3
        Me.txtChihoHojinZei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei4.Value = Nothing
        '
        'txtChihoHojinZei1
        '
        Me.txtChihoHojinZei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChihoHojinZei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChihoHojinZei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChihoHojinZei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtChihoHojinZei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtChihoHojinZei1.Location = New System.Drawing.Point(131, 105)
        Me.txtChihoHojinZei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZei1.Name = "txtChihoHojinZei1"
        Me.txtChihoHojinZei1.ReadOnly = True
        Me.txtChihoHojinZei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZei1.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZei1.TabIndex = 2180
        Me.txtChihoHojinZei1.TabStop = False
        Me.txtChihoHojinZei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZei1.Value = Nothing
        '
        'lblChihoHojinZei
        '
        appHojinzeiKeiSumCaption.TextHAlignAsString = "Center"
        appHojinzeiKeiSumCaption.TextVAlignAsString = "Middle"
        Me.lblChihoHojinZei.Appearance = appHojinzeiKeiSumCaption
        Me.lblChihoHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZei.JustifyFull = True
        Me.lblChihoHojinZei.JustifyPaddingLeft = 5
        Me.lblChihoHojinZei.JustifyPaddingRight = 5
        Me.lblChihoHojinZei.Location = New System.Drawing.Point(18, 90)
        Me.lblChihoHojinZei.Name = "lblChihoHojinZei"
        Me.lblChihoHojinZei.Size = New System.Drawing.Size(110, 38)
        Me.lblChihoHojinZei.TabIndex = 2179
        Me.lblChihoHojinZei.Text = "地方法人税"
        '
        'JalnorexLine82
        '
        Me.JalnorexLine82.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine82.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalMiddle
        Me.JalnorexLine82.Location = New System.Drawing.Point(18, 129)
        Me.JalnorexLine82.Name = "JalnorexLine82"
        Me.JalnorexLine82.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine82.TabIndex = 2178
        Me.JalnorexLine82.TabStop = False
        '
        'lblChihoHojinZeiKojo2
        '
        appChihoHojinKojoCaption.TextHAlignAsString = "Center"
        appChihoHojinKojoCaption.TextVAlignAsString = "Middle"
        Me.lblChihoHojinZeiKojo2.Appearance = appChihoHojinKojoCaption
        Me.lblChihoHojinZeiKojo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZeiKojo2.JustifyFull = True
        Me.lblChihoHojinZeiKojo2.JustifyPaddingLeft = 5
        Me.lblChihoHojinZeiKojo2.JustifyPaddingRight = 5
        Me.lblChihoHojinZeiKojo2.Location = New System.Drawing.Point(18, 157)
        Me.lblChihoHojinZeiKojo2.Name = "lblChihoHojinZeiKojo2"
        Me.lblChihoHojinZeiKojo2.Size = New System.Drawing.Size(110, 20)
        Me.lblChihoHojinZeiKojo2.TabIndex = 2177
        Me.lblChihoHojinZeiKojo2.Text = "控除他"
        '
        'lblChihoHojinZeiKojo1
        '
        appChihoHojinKojo.TextHAlignAsString = "Center"
        appChihoHojinKojo.TextVAlignAsString = "Middle"
        Me.lblChihoHojinZeiKojo1.Appearance = appChihoHojinKojo
        Me.lblChihoHojinZeiKojo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChihoHojinZeiKojo1.JustifyFull = True
        Me.lblChihoHojinZeiKojo1.JustifyPaddingLeft = 5
        Me.lblChihoHojinZeiKojo1.JustifyPaddingRight = 5
        Me.lblChihoHojinZeiKojo1.Location = New System.Drawing.Point(18, 131)
        Me.lblChihoHojinZeiKojo1.Name = "lblChihoHojinZeiKojo1"
        Me.lblChihoHojinZeiKojo1.Size = New System.Drawing.Size(110, 20)
        Me.lblChihoHojinZeiKojo1.TabIndex = 2176
        Me.lblChihoHojinZeiKojo1.Text = "地方法人税"
        '
        'txtChihoHojinZeiKojo5_1
        '
        Me.txtChihoHojinZeiKojo5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZeiKojo5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiKojo5_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZeiKojo5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtChihoHojinZeiKojo5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo5_1.Location = New System.Drawing.Point(595, 131)
        Me.txtChihoHojinZeiKojo5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChihoHojinZeiKojo5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChihoHojinZeiKojo5_1.Name = "txtChihoHojinZeiKojo5_1"
        Me.txtChihoHojinZeiKojo5_1.ReadOnly = True
        Me.txtChihoHojinZeiKojo5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.ValidateAndMoveTo, GrapeCity.Win.Input.KeyActions.ValidateAndMoveBack})
        Me.txtChihoHojinZeiKojo5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtChihoHojinZeiKojo5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo5_1.TabIndex = 8
        Me.txtChihoHojinZeiKojo5_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtChihoHojinZeiKojo5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChihoHojinZeiKojo5_1.Value = Nothing
        '
        'JalnorexLine81
        '
        Me.JalnorexLine81.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.HorizontalMiddle
        Me.JalnorexLine81.Location = New System.Drawing.Point(592, 153)
        Me.JalnorexLine81.Name = "JalnorexLine81"
        Me.JalnorexLine81.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine81.TabIndex = 2174
        Me.JalnorexLine81.TabStop = False
        '
        'txtChihoHojinZeiKojo5_2
        '
        Me.txtChihoHojinZeiKojo5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtChihoHojinZeiKojo5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChihoHojinZeiKojo5_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearMinValue
        Me.txtChihoHojinZeiKojo5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChihoHojinZeiKojo5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChihoHojinZeiKojo5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
    End Sub

End Class
