Option Explicit On
Option Strict On

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtHojinzei6
        '
        Me.txtHojinzei6.Name = "txtHojinzei6"
        Me.txtHojinzei6.ReadOnly = True
        Me.txtHojinzei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzei6.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei6.TabIndex = 0
        Me.txtHojinzei6.TabStop = False
        Me.txtHojinzei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzei6.Value = Nothing
        '
        'txtHojinzei5
        '
        Me.txtHojinzei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzei5.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtHojinzei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzei5.Location = New System.Drawing.Point(595, 17)
        Me.txtHojinzei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzei5.Name = "txtHojinzei5"
        Me.txtHojinzei5.ReadOnly = True
        Me.txtHojinzei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzei5.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei5.TabIndex = 0
        Me.txtHojinzei5.TabStop = False
        Me.txtHojinzei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzei5.Value = Nothing
        '
        'txtHojinzei3
        '
        Me.txtHojinzei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzei3.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtHojinzei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzei3.Location = New System.Drawing.Point(363, 17)
        Me.txtHojinzei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzei3.Name = "txtHojinzei3"
        Me.txtHojinzei3.ReadOnly = True
        Me.txtHojinzei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzei3.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei3.TabIndex = 0
        Me.txtHojinzei3.TabStop = False
        Me.txtHojinzei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzei3.Value = Nothing
        '
        'txtHojinzei2
        '
        Me.txtHojinzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzei2.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtHojinzei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzei2.Location = New System.Drawing.Point(247, 17)
        Me.txtHojinzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzei2.Name = "txtHojinzei2"
        Me.txtHojinzei2.ReadOnly = True
        Me.txtHojinzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzei2.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei2.TabIndex = 0
        Me.txtHojinzei2.TabStop = False
        Me.txtHojinzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzei2.Value = Nothing
        '
        'txtHojinzei1
        '
        Me.txtHojinzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzei1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtHojinzei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzei1.Location = New System.Drawing.Point(131, 17)
        Me.txtHojinzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinzei1.Name = "txtHojinzei1"
        Me.txtHojinzei1.ReadOnly = True
        Me.txtHojinzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinzei1.Size = New System.Drawing.Size(111, 21)
        Me.txtHojinzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei1.TabIndex = 0
        Me.txtHojinzei1.TabStop = False
        Me.txtHojinzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHojinzei1.Value = Nothing
        '
        'lblHojinzei
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblHojinzei.Appearance = Appearance1
        Me.lblHojinzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHojinzei.JustifyFull = True
        Me.lblHojinzei.JustifyPaddingLeft = 5
        Me.lblHojinzei.JustifyPaddingRight = 5
        Me.lblHojinzei.Location = New System.Drawing.Point(18, 1)
        Me.lblHojinzei.Name = "lblHojinzei"
        Me.lblHojinzei.Size = New System.Drawing.Size(110, 40)
        Me.lblHojinzei.TabIndex = 1937
        Me.lblHojinzei.Text = "法人税"
        '
        'JalnorexLine8
        '
        Me.JalnorexLine8.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine8.Location = New System.Drawing.Point(244, 0)
        Me.JalnorexLine8.Name = "JalnorexLine8"
        Me.JalnorexLine8.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine8.TabIndex = 475
        Me.JalnorexLine8.TabStop = False
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(360, 0)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine7.TabIndex = 472
        Me.JalnorexLine7.TabStop = False
        '
        'JalnorexLine6
        '
        Me.JalnorexLine6.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine6.Location = New System.Drawing.Point(476, 0)
        Me.JalnorexLine6.Name = "JalnorexLine6"
        Me.JalnorexLine6.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine6.TabIndex = 469
        Me.JalnorexLine6.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine5.Location = New System.Drawing.Point(592, 0)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine5.TabIndex = 468
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine4
        '
        Me.JalnorexLine4.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine4.Location = New System.Drawing.Point(708, 0)
        Me.JalnorexLine4.Name = "JalnorexLine4"
        Me.JalnorexLine4.Size = New System.Drawing.Size(1, 762)
        Me.JalnorexLine4.TabIndex = 466
        Me.JalnorexLine4.TabStop = False
        '
        'JalnorexLine3
        '
        Me.JalnorexLine3.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine3.LineWidth = 2
        Me.JalnorexLine3.Location = New System.Drawing.Point(824, -27)
        Me.JalnorexLine3.Name = "JalnorexLine3"
        Me.JalnorexLine3.Size = New System.Drawing.Size(2, 789)
        Me.JalnorexLine3.TabIndex = 464
        Me.JalnorexLine3.TabStop = False
        '
        'JalnorexLine10
        '
        Me.JalnorexLine10.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine10.Location = New System.Drawing.Point(3, 0)
        Me.JalnorexLine10.Name = "JalnorexLine10"
        Me.JalnorexLine10.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine10.TabIndex = 1917
        Me.JalnorexLine10.TabStop = False
        '
        'JalnorexLine12
        '
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine12.Location = New System.Drawing.Point(18, 41)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine12.TabIndex = 1926
        Me.JalnorexLine12.TabStop = False
        '
        'lblJigyozeiDofukenminzeiKei
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblJigyozeiDofukenminzeiKei.Appearance = Appearance2
        Me.lblJigyozeiDofukenminzeiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.lblJigyozeiDofukenminzeiKei.Location = New System.Drawing.Point(2, 417)
        Me.lblJigyozeiDofukenminzeiKei.Name = "lblJigyozeiDofukenminzeiKei"
        Me.lblJigyozeiDofukenminzeiKei.Size = New System.Drawing.Size(125, 46)
        Me.lblJigyozeiDofukenminzeiKei.TabIndex = 2049
        Me.lblJigyozeiDofukenminzeiKei.Text = "事業税・特別税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・道府県民税計"
        '
        'txtShohizei3
        '
        Me.txtShohizei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShohizei3.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtShohizei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtShohizei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShohizei3.Location = New System.Drawing.Point(363, 624)
        Me.txtShohizei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShohizei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShohizei3.Name = "txtShohizei3"
        Me.txtShohizei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShohizei3.Size = New System.Drawing.Size(111, 21)
        Me.txtShohizei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShohizei3.TabIndex = 11
        Me.txtShohizei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShohizei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShohizei3.Value = Nothing
        '
        'txtTihoShohizei2
        '
        Me.txtTihoShohizei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTihoShohizei2.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtTihoShohizei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtTihoShohizei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTihoShohizei2.Location = New System.Drawing.Point(247, 654)
        Me.txtTihoShohizei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTihoShohizei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTihoShohizei2.Name = "txtTihoShohizei2"
        Me.txtTihoShohizei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtTihoShohizei2.Size = New System.Drawing.Size(111, 21)
        Me.txtTihoShohizei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTihoShohizei2.TabIndex = 14
        Me.txtTihoShohizei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtTihoShohizei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtTihoShohizei2.Value = Nothing
        '
        'JalnorexLine49
        '
        Me.JalnorexLine49.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine49.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine49.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine49.Name = "JalnorexLine49"
        Me.JalnorexLine49.Size = New System.Drawing.Size(823, 1)
        Me.JalnorexLine49.TabIndex = 2139
        Me.JalnorexLine49.TabStop = False
        '
        'pnlNofuZeigakuItiran3
        '
        Me.pnlNofuZeigakuItiran3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pnlNofuZeigakuItiran3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.lblGokei)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine1)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine62)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine63)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine64)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine66)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine67)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine68)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine69)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine70)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei1)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei3_1)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine50)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei3_2)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei2)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei4)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei5_1)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine51)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei5_2)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.txtGokei6)
        Me.pnlNofuZeigakuItiran3.Controls.Add(Me.JalnorexLine49)
        Me.pnlNofuZeigakuItiran3.Location = New System.Drawing.Point(4, 289)
        Me.pnlNofuZeigakuItiran3.Name = "pnlNofuZeigakuItiran3"
        Me.pnlNofuZeigakuItiran3.Size = New System.Drawing.Size(827, 52)
        Me.pnlNofuZeigakuItiran3.TabIndex = 118
        '
        'lblGokei
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblGokei.Appearance = Appearance3
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.JustifyFull = True
        Me.lblGokei.JustifyPaddingLeft = 5
        Me.lblGokei.JustifyPaddingRight = 5
        Me.lblGokei.Location = New System.Drawing.Point(3, 2)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(125, 47)
        Me.lblGokei.TabIndex = 2143
        Me.lblGokei.Text = "合計"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine1.LineWidth = 2
        Me.JalnorexLine1.Location = New System.Drawing.Point(1, -6)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(2, 57)
        Me.JalnorexLine1.TabIndex = 2020
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine62
        '
        Me.JalnorexLine62.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine62.LineWidth = 2
        Me.JalnorexLine62.Location = New System.Drawing.Point(824, -6)
        Me.JalnorexLine62.Name = "JalnorexLine62"
        Me.JalnorexLine62.Size = New System.Drawing.Size(2, 57)
        Me.JalnorexLine62.TabIndex = 2019
        Me.JalnorexLine62.TabStop = False
        '
        'JalnorexLine63
        '
        Me.JalnorexLine63.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine63.LineWidth = 2
        Me.JalnorexLine63.Location = New System.Drawing.Point(2, 49)
        Me.JalnorexLine63.Name = "JalnorexLine63"
        Me.JalnorexLine63.Size = New System.Drawing.Size(823, 2)
        Me.JalnorexLine63.TabIndex = 1917
        Me.JalnorexLine63.TabStop = False
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine64.Location = New System.Drawing.Point(128, 2)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine64.TabIndex = 2012
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine66.Location = New System.Drawing.Point(244, 2)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine66.TabIndex = 2014
        Me.JalnorexLine66.TabStop = False
        '
        'JalnorexLine67
        '
        Me.JalnorexLine67.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine67.Location = New System.Drawing.Point(360, 2)
        Me.JalnorexLine67.Name = "JalnorexLine67"
        Me.JalnorexLine67.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine67.TabIndex = 2015
        Me.JalnorexLine67.TabStop = False
        '
        'JalnorexLine68
        '
        Me.JalnorexLine68.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine68.Location = New System.Drawing.Point(476, 2)
        Me.JalnorexLine68.Name = "JalnorexLine68"
        Me.JalnorexLine68.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine68.TabIndex = 2016
        Me.JalnorexLine68.TabStop = False
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine69.Location = New System.Drawing.Point(592, 2)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine69.TabIndex = 2017
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine70
        '
        Me.JalnorexLine70.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine70.Location = New System.Drawing.Point(708, 2)
        Me.JalnorexLine70.Name = "JalnorexLine70"
        Me.JalnorexLine70.Size = New System.Drawing.Size(1, 48)
        Me.JalnorexLine70.TabIndex = 2018
        Me.JalnorexLine70.TabStop = False
        '
        'txtGokei1
        '
        Me.txtGokei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtGokei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei1.Location = New System.Drawing.Point(131, 24)
        Me.txtGokei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei1.Name = "txtGokei1"
        Me.txtGokei1.ReadOnly = True
        Me.txtGokei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei1.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei1.TabIndex = 0
        Me.txtGokei1.TabStop = False
        Me.txtGokei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei1.Value = Nothing
        '
        'txtGokei3_1
        '
        Me.txtGokei3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3_1.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtGokei3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei3_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei3_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei3_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei3_1.Location = New System.Drawing.Point(363, 3)
        Me.txtGokei3_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei3_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei3_1.Name = "txtGokei3_1"
        Me.txtGokei3_1.ReadOnly = True
        Me.txtGokei3_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei3_1.Size = New System.Drawing.Size(111, 21)
        Me.txtGokei3_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_1.TabIndex = 0
        Me.txtGokei3_1.TabStop = False
        Me.txtGokei3_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtGokei3_1.Value = Nothing
        '
        'JalnorexLine50
        '
        Me.JalnorexLine50.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine50.Location = New System.Drawing.Point(360, 25)
        Me.JalnorexLine50.Name = "JalnorexLine50"
        Me.JalnorexLine50.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine50.TabIndex = 2147
        Me.JalnorexLine50.TabStop = False
        '
        'txtGokei3_2
        '
        Me.txtGokei3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei3_2.ClearAction = GrapeCity.Win.Input.ClearAction.Text
        Me.txtGokei3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGokei3_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtGokei3_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtGokei3_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtGokei3_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtGokei3_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtGokei3_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtGokei3_2.Location = New System.Drawing.Point(363, 27)
        Me.txtGokei3_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtGokei3_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtGokei3_2.Name = "txtGokei3_2"
        Me.txtGokei3_2.ReadOnly = True
        Me.txtGokei3_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtGokei3_2.Size = New System.Drawing.Size(111, 21)
    End Sub

End Class
