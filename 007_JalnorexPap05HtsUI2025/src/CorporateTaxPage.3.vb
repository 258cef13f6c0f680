Imports Jalnorex.Pap05.Framework.Library.Attribute

Partial Public Class frmHtsB05x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase


    '''<summary>
    ''' 必要なメソッドです。このメソッドの内容を 
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'txtSpace3Kin4
        '
        Me.txtSpace3Kin4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtSpace3Kin4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin4.Location = New System.Drawing.Point(491, 1126)
        Me.txtSpace3Kin4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin4.Name = "txtSpace3Kin4"
        Me.txtSpace3Kin4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpace3Kin4.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin4.TabIndex = 150
        Me.txtSpace3Kin4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSpace3Kin4.Value = Nothing
        '
        'txtSpace3Kin5
        '
        Me.txtSpace3Kin5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtSpace3Kin5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin5.Location = New System.Drawing.Point(602, 1126)
        Me.txtSpace3Kin5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin5.Name = "txtSpace3Kin5"
        Me.txtSpace3Kin5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpace3Kin5.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin5.TabIndex = 151
        Me.txtSpace3Kin5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSpace3Kin5.Value = Nothing
        '
        'txtSpace3Kin3
        '
        Me.txtSpace3Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpace3Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtSpace3Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpace3Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpace3Kin3.Location = New System.Drawing.Point(380, 1126)
        Me.txtSpace3Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpace3Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpace3Kin3.Name = "txtSpace3Kin3"
        Me.txtSpace3Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpace3Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtSpace3Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpace3Kin3.TabIndex = 149
        Me.txtSpace3Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtSpace3Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSpace3Kin3.Value = Nothing
        '
        'txtKataizei6
        '
        Me.txtKataizei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKataizei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKataizei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKataizei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKataizei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKataizei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKataizei6.Location = New System.Drawing.Point(713, 1102)
        Me.txtKataizei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei6.Name = "txtKataizei6"
        Me.txtKataizei6.ReadOnly = True
        Me.txtKataizei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei6.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei6.TabIndex = 734
        Me.txtKataizei6.TabStop = False
        Me.txtKataizei6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei6.Value = Nothing
        '
        'txtKataizei2
        '
        Me.txtKataizei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei2.Location = New System.Drawing.Point(269, 1102)
        Me.txtKataizei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei2.Name = "txtKataizei2"
        Me.txtKataizei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei2.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei2.TabIndex = 142
        Me.txtKataizei2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei2.Value = Nothing
        '
        'txtKataizei1
        '
        Me.txtKataizei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei1.Location = New System.Drawing.Point(158, 1102)
        Me.txtKataizei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei1.Name = "txtKataizei1"
        Me.txtKataizei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei1.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei1.TabIndex = 141
        Me.txtKataizei1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei1.Value = Nothing
        '
        'txtKataizei4
        '
        Me.txtKataizei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei4.Location = New System.Drawing.Point(491, 1102)
        Me.txtKataizei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei4.Name = "txtKataizei4"
        Me.txtKataizei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei4.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei4.TabIndex = 144
        Me.txtKataizei4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei4.Value = Nothing
        '
        'txtKataizei5
        '
        Me.txtKataizei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei5.Location = New System.Drawing.Point(602, 1102)
        Me.txtKataizei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei5.Name = "txtKataizei5"
        Me.txtKataizei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei5.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei5.TabIndex = 145
        Me.txtKataizei5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei5.Value = Nothing
        '
        'txtKataizei3
        '
        Me.txtKataizei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKataizei3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtKataizei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKataizei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKataizei3.Location = New System.Drawing.Point(380, 1102)
        Me.txtKataizei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKataizei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKataizei3.Name = "txtKataizei3"
        Me.txtKataizei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKataizei3.Size = New System.Drawing.Size(108, 21)
        Me.txtKataizei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKataizei3.TabIndex = 143
        Me.txtKataizei3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKataizei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKataizei3.Value = Nothing
        '
        'txtEntaiKin2_6
        '
        Me.txtEntaiKin2_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaiKin2_6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntaiKin2_6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaiKin2_6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtEntaiKin2_6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaiKin2_6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaiKin2_6.Location = New System.Drawing.Point(713, 1078)
        Me.txtEntaiKin2_6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_6.Name = "txtEntaiKin2_6"
        Me.txtEntaiKin2_6.ReadOnly = True
        Me.txtEntaiKin2_6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_6.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_6.TabIndex = 722
        Me.txtEntaiKin2_6.TabStop = False
        Me.txtEntaiKin2_6.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_6.Value = Nothing
        '
        'txtEntaiKin2_2
        '
        Me.txtEntaiKin2_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_2.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_2.Location = New System.Drawing.Point(269, 1078)
        Me.txtEntaiKin2_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_2.Name = "txtEntaiKin2_2"
        Me.txtEntaiKin2_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_2.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_2.TabIndex = 137
        Me.txtEntaiKin2_2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_2.Value = Nothing
        '
        'txtEntaiKin2_1
        '
        Me.txtEntaiKin2_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_1.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_1.Location = New System.Drawing.Point(158, 1078)
        Me.txtEntaiKin2_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_1.Name = "txtEntaiKin2_1"
        Me.txtEntaiKin2_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_1.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_1.TabIndex = 136
        Me.txtEntaiKin2_1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_1.Value = Nothing
        '
        'txtEntaiKin2_4
        '
        Me.txtEntaiKin2_4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_4.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_4.Location = New System.Drawing.Point(491, 1078)
        Me.txtEntaiKin2_4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_4.Name = "txtEntaiKin2_4"
        Me.txtEntaiKin2_4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_4.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_4.TabIndex = 139
        Me.txtEntaiKin2_4.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_4.Value = Nothing
        '
        'txtEntaiKin2_5
        '
        Me.txtEntaiKin2_5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_5.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_5.Location = New System.Drawing.Point(602, 1078)
        Me.txtEntaiKin2_5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_5.Name = "txtEntaiKin2_5"
        Me.txtEntaiKin2_5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_5.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_5.TabIndex = 140
        Me.txtEntaiKin2_5.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_5.Value = Nothing
        '
        'txtEntaiKin2_3
        '
        Me.txtEntaiKin2_3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaiKin2_3.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaiKin2_3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaiKin2_3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtEntaiKin2_3.Location = New System.Drawing.Point(380, 1078)
        Me.txtEntaiKin2_3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaiKin2_3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaiKin2_3.Name = "txtEntaiKin2_3"
        Me.txtEntaiKin2_3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtEntaiKin2_3.Size = New System.Drawing.Size(108, 21)
        Me.txtEntaiKin2_3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaiKin2_3.TabIndex = 138
        Me.txtEntaiKin2_3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtEntaiKin2_3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtEntaiKin2_3.Value = Nothing
        '
        'txtEntaizei6
        '
        Me.txtEntaizei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaizei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtEntaizei6.ClearAction = GrapeCity.Win.Input.ClearAction.ClearByBlank
        Me.txtEntaizei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtEntaizei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtEntaizei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtEntaizei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaizei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtEntaizei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEntaizei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtEntaizei6.Location = New System.Drawing.Point(713, 1054)
        Me.txtEntaizei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtEntaizei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtEntaizei6.Name = "txtEntaizei6"
        Me.txtEntaizei6.ReadOnly = True
    End Sub

End Class
