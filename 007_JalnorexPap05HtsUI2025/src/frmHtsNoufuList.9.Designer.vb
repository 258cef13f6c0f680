Option Strict Off
Option Explicit On

Partial Public Class frmHtsNoufuList
    Inherits frmHtsNoufuListTreePageBase
    
    <System.Diagnostics.DebuggerStepThrough()>  _
    Private Sub InitializeComponentPart10()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtJigyozei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei4.Name = "txtJigyozei4"
        Me.txtJigyozei4.ReadOnly = True
        Me.txtJigyozei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei4.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei4.TabIndex = 0
        Me.txtJigyozei4.TabStop = False
        Me.txtJigyozei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei4.Value = Nothing
        '
        'txtJigyozei6
        '
        Me.txtJigyozei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei6.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtJigyozei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei6.Location = New System.Drawing.Point(711, 243)
        Me.txtJigyozei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei6.Name = "txtJigyozei6"
        Me.txtJigyozei6.ReadOnly = True
        Me.txtJigyozei6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei6.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei6.TabIndex = 0
        Me.txtJigyozei6.TabStop = False
        Me.txtJigyozei6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei6.Value = Nothing
        '
        'txtJigyozei5
        '
        Me.txtJigyozei5.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei5.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtJigyozei5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei5.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei5.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei5.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei5.Location = New System.Drawing.Point(595, 243)
        Me.txtJigyozei5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei5.Name = "txtJigyozei5"
        Me.txtJigyozei5.ReadOnly = True
        Me.txtJigyozei5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei5.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei5.TabIndex = 0
        Me.txtJigyozei5.TabStop = False
        Me.txtJigyozei5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei5.Value = Nothing
        '
        'txtJigyozei3
        '
        Me.txtJigyozei3.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei3.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtJigyozei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei3.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei3.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei3.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei3.Location = New System.Drawing.Point(363, 243)
        Me.txtJigyozei3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei3.Name = "txtJigyozei3"
        Me.txtJigyozei3.ReadOnly = True
        Me.txtJigyozei3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei3.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei3.TabIndex = 0
        Me.txtJigyozei3.TabStop = False
        Me.txtJigyozei3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei3.Value = Nothing
        '
        'txtJigyozei2
        '
        Me.txtJigyozei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei2.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtJigyozei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei2.Location = New System.Drawing.Point(247, 243)
        Me.txtJigyozei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei2.Name = "txtJigyozei2"
        Me.txtJigyozei2.ReadOnly = True
        Me.txtJigyozei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei2.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei2.TabIndex = 0
        Me.txtJigyozei2.TabStop = False
        Me.txtJigyozei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei2.Value = Nothing
        '
        'txtJigyozei1
        '
        Me.txtJigyozei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozei1.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtJigyozei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtJigyozei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtJigyozei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtJigyozei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtJigyozei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtJigyozei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtJigyozei1.Location = New System.Drawing.Point(131, 243)
        Me.txtJigyozei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozei1.Name = "txtJigyozei1"
        Me.txtJigyozei1.ReadOnly = True
        Me.txtJigyozei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozei1.Size = New System.Drawing.Size(111, 21)
        Me.txtJigyozei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozei1.TabIndex = 0
        Me.txtJigyozei1.TabStop = False
        Me.txtJigyozei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtJigyozei1.Value = Nothing
        '
        'lblJigyozei
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblJigyozei.Appearance = Appearance1
        Me.lblJigyozei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozei.JustifyFull = True
        Me.lblJigyozei.JustifyPaddingLeft = 5
        Me.lblJigyozei.JustifyPaddingRight = 5
        Me.lblJigyozei.Location = New System.Drawing.Point(3, 227)
        Me.lblJigyozei.Name = "lblJigyozei"
        Me.lblJigyozei.Size = New System.Drawing.Size(125, 40)
        Me.lblJigyozei.TabIndex = 2003
        Me.lblJigyozei.Text = "事業税"
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine16.Location = New System.Drawing.Point(709, 43)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(115, 46)
        Me.JalnorexLine16.TabIndex = 2001
        Me.JalnorexLine16.TabStop = False
        '
        'txtKojoShotokuzei4
        '
        Me.txtKojoShotokuzei4.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuzei4.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtKojoShotokuzei4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuzei4.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei4.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuzei4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei4.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKojoShotokuzei4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei4.Location = New System.Drawing.Point(363, 65)
        Me.txtKojoShotokuzei4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuzei4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuzei4.Name = "txtKojoShotokuzei4"
        Me.txtKojoShotokuzei4.ReadOnly = True
        Me.txtKojoShotokuzei4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuzei4.Size = New System.Drawing.Size(111, 21)
        Me.txtKojoShotokuzei4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei4.TabIndex = 0
        Me.txtKojoShotokuzei4.TabStop = False
        Me.txtKojoShotokuzei4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuzei4.Value = Nothing
        '
        'txtKojoShotokuzei2
        '
        Me.txtKojoShotokuzei2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuzei2.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtKojoShotokuzei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuzei2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuzei2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKojoShotokuzei2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei2.Location = New System.Drawing.Point(247, 65)
        Me.txtKojoShotokuzei2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuzei2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuzei2.Name = "txtKojoShotokuzei2"
        Me.txtKojoShotokuzei2.ReadOnly = True
        Me.txtKojoShotokuzei2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuzei2.Size = New System.Drawing.Size(111, 21)
        Me.txtKojoShotokuzei2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei2.TabIndex = 0
        Me.txtKojoShotokuzei2.TabStop = False
        Me.txtKojoShotokuzei2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuzei2.Value = Nothing
        '
        'txtKojoShotokuzei1
        '
        Me.txtKojoShotokuzei1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuzei1.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtKojoShotokuzei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuzei1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuzei1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKojoShotokuzei1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei1.Location = New System.Drawing.Point(131, 65)
        Me.txtKojoShotokuzei1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuzei1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuzei1.Name = "txtKojoShotokuzei1"
        Me.txtKojoShotokuzei1.ReadOnly = True
        Me.txtKojoShotokuzei1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuzei1.Size = New System.Drawing.Size(111, 21)
        Me.txtKojoShotokuzei1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei1.TabIndex = 0
        Me.txtKojoShotokuzei1.TabStop = False
        Me.txtKojoShotokuzei1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuzei1.Value = Nothing
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Full
        Me.JalnorexLine14.Location = New System.Drawing.Point(477, 43)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(115, 46)
        Me.JalnorexLine14.TabIndex = 1997
        Me.JalnorexLine14.TabStop = False
        '
        'lblKojoShotokuzei
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKojoShotokuzei.Appearance = Appearance2
        Me.lblKojoShotokuzei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoShotokuzei.JustifyFull = True
        Me.lblKojoShotokuzei.JustifyPaddingLeft = 5
        Me.lblKojoShotokuzei.JustifyPaddingRight = 5
        Me.lblKojoShotokuzei.Location = New System.Drawing.Point(18, 42)
        Me.lblKojoShotokuzei.Name = "lblKojoShotokuzei"
        Me.lblKojoShotokuzei.Size = New System.Drawing.Size(110, 47)
        Me.lblKojoShotokuzei.TabIndex = 1996
        Me.lblKojoShotokuzei.Text = "控除所得税他"
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine15.Location = New System.Drawing.Point(18, 89)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(807, 1)
        Me.JalnorexLine15.TabIndex = 1995
        Me.JalnorexLine15.TabStop = False
        '
        'txtKojoShotokuzei5_2
        '
        Me.txtKojoShotokuzei5_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei5_2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuzei5_2.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtKojoShotokuzei5_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuzei5_2.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei5_2.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuzei5_2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei5_2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei5_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKojoShotokuzei5_2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei5_2.Location = New System.Drawing.Point(595, 67)
        Me.txtKojoShotokuzei5_2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuzei5_2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuzei5_2.Name = "txtKojoShotokuzei5_2"
        Me.txtKojoShotokuzei5_2.ReadOnly = True
        Me.txtKojoShotokuzei5_2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuzei5_2.Size = New System.Drawing.Size(111, 21)
        Me.txtKojoShotokuzei5_2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei5_2.TabIndex = 0
        Me.txtKojoShotokuzei5_2.TabStop = False
        Me.txtKojoShotokuzei5_2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuzei5_2.Value = Nothing
        '
        'JalnorexLine11
        '
        Me.JalnorexLine11.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine11.Location = New System.Drawing.Point(592, 65)
        Me.JalnorexLine11.Name = "JalnorexLine11"
        Me.JalnorexLine11.Size = New System.Drawing.Size(117, 1)
        Me.JalnorexLine11.TabIndex = 1993
        Me.JalnorexLine11.TabStop = False
        '
        'txtKojoShotokuzei5_1
        '
        Me.txtKojoShotokuzei5_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei5_1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKojoShotokuzei5_1.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtKojoShotokuzei5_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKojoShotokuzei5_1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKojoShotokuzei5_1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKojoShotokuzei5_1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKojoShotokuzei5_1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei5_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtKojoShotokuzei5_1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKojoShotokuzei5_1.Location = New System.Drawing.Point(595, 43)
        Me.txtKojoShotokuzei5_1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKojoShotokuzei5_1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKojoShotokuzei5_1.Name = "txtKojoShotokuzei5_1"
        Me.txtKojoShotokuzei5_1.ReadOnly = True
        Me.txtKojoShotokuzei5_1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKojoShotokuzei5_1.Size = New System.Drawing.Size(111, 21)
        Me.txtKojoShotokuzei5_1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoShotokuzei5_1.TabIndex = 0
        Me.txtKojoShotokuzei5_1.TabStop = False
        Me.txtKojoShotokuzei5_1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoShotokuzei5_1.Value = Nothing
        '
        'lblEn5
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblEn5.Appearance = Appearance3
        Me.lblEn5.AutoSize = True
        Me.lblEn5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn5.Location = New System.Drawing.Point(806, 2)
        Me.lblEn5.Name = "lblEn5"
        Me.lblEn5.Size = New System.Drawing.Size(18, 15)
        Me.lblEn5.TabIndex = 1991
        Me.lblEn5.Text = "円"
        '
        'lblEn4
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblEn4.Appearance = Appearance4
        Me.lblEn4.AutoSize = True
        Me.lblEn4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn4.Location = New System.Drawing.Point(690, 2)
        Me.lblEn4.Name = "lblEn4"
        Me.lblEn4.Size = New System.Drawing.Size(18, 15)
        Me.lblEn4.TabIndex = 1990
        Me.lblEn4.Text = "円"
        '
        'lblEn3
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblEn3.Appearance = Appearance5
        Me.lblEn3.AutoSize = True
        Me.lblEn3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn3.Location = New System.Drawing.Point(458, 2)
        Me.lblEn3.Name = "lblEn3"
        Me.lblEn3.Size = New System.Drawing.Size(18, 15)
        Me.lblEn3.TabIndex = 1989
        Me.lblEn3.Text = "円"
        '
        'lblEn2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblEn2.Appearance = Appearance6
        Me.lblEn2.AutoSize = True
        Me.lblEn2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn2.Location = New System.Drawing.Point(342, 2)
        Me.lblEn2.Name = "lblEn2"
        Me.lblEn2.Size = New System.Drawing.Size(18, 15)
        Me.lblEn2.TabIndex = 1988
        Me.lblEn2.Text = "円"
        '
        'lblEn1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblEn1.Appearance = Appearance7
        Me.lblEn1.AutoSize = True
        Me.lblEn1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEn1.Location = New System.Drawing.Point(226, 2)
        Me.lblEn1.Name = "lblEn1"
        Me.lblEn1.Size = New System.Drawing.Size(18, 15)
        Me.lblEn1.TabIndex = 1987
        Me.lblEn1.Text = "円"
        '
        'txtHojinzei6
        '
        Me.txtHojinzei6.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinzei6.ClearAction = GrapeCity.Win.Input.ClearAction.FixedText
        Me.txtHojinzei6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinzei6.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinzei6.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinzei6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinzei6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinzei6.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtHojinzei6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtHojinzei6.Location = New System.Drawing.Point(711, 17)
        Me.txtHojinzei6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinzei6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    End Sub
    
End Class
