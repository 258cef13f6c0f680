Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Common.UI
Imports Common.Data
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway

Partial Public Class frmHtsB03x01
    Inherits frmHtsTreePageBase

#Region "InitializeComponent分割"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        Me.txtKazeiRyuhoZei3000UnderRate.Location = New System.Drawing.Point(471, 84)
        Me.txtKazeiRyuhoZei3000UnderRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtKazeiRyuhoZei3000UnderRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZei3000UnderRate.Name = "txtKazeiRyuhoZei3000UnderRate"
        Me.txtKazeiRyuhoZei3000UnderRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZei3000UnderRate.Size = New System.Drawing.Size(64, 21)
        Me.txtKazeiRyuhoZei3000UnderRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei3000UnderRate.TabIndex = 6
        Me.txtKazeiRyuhoZei3000UnderRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKazeiRyuhoZei3000UnderRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiRyuhoZei3000UnderRate.Value = Nothing
        '
        'txtKazeiRyuhoZeiOkuUnderRate
        '
        Me.txtKazeiRyuhoZeiOkuUnderRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuUnderRate.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZeiOkuUnderRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZeiOkuUnderRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuUnderRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZeiOkuUnderRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZeiOkuUnderRate.Location = New System.Drawing.Point(471, 152)
        Me.txtKazeiRyuhoZeiOkuUnderRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtKazeiRyuhoZeiOkuUnderRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuUnderRate.Name = "txtKazeiRyuhoZeiOkuUnderRate"
        Me.txtKazeiRyuhoZeiOkuUnderRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZeiOkuUnderRate.Size = New System.Drawing.Size(64, 21)
        Me.txtKazeiRyuhoZeiOkuUnderRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuUnderRate.TabIndex = 8
        Me.txtKazeiRyuhoZeiOkuUnderRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKazeiRyuhoZeiOkuUnderRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiRyuhoZeiOkuUnderRate.Value = Nothing
        '
        'lblKazeiRyuhoZeiOkuOverPercentGaku1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Appearance = Appearance5
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Location = New System.Drawing.Point(394, 214)
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Name = "lblKazeiRyuhoZeiOkuOverPercentGaku1"
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Size = New System.Drawing.Size(255, 22)
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.TabIndex = 395
        Me.lblKazeiRyuhoZeiOkuOverPercentGaku1.Text = "　 (3)　の　　　　　　％　相　当　額"
        '
        'txtKazeiRyuhoZeiOkuOverRate
        '
        Me.txtKazeiRyuhoZeiOkuOverRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuOverRate.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZeiOkuOverRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#0.00", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZeiOkuOverRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuOverRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZeiOkuOverRate.Format = New GrapeCity.Win.Input.NumberFormat("#0.00", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoZeiOkuOverRate.Location = New System.Drawing.Point(471, 214)
        Me.txtKazeiRyuhoZeiOkuOverRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 131072})
        Me.txtKazeiRyuhoZeiOkuOverRate.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuOverRate.Name = "txtKazeiRyuhoZeiOkuOverRate"
        Me.txtKazeiRyuhoZeiOkuOverRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZeiOkuOverRate.Size = New System.Drawing.Size(64, 21)
        Me.txtKazeiRyuhoZeiOkuOverRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuOverRate.TabIndex = 10
        Me.txtKazeiRyuhoZeiOkuOverRate.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Near
        Me.txtKazeiRyuhoZeiOkuOverRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKazeiRyuhoZeiOkuOverRate.Value = Nothing
        '
        'lblKazeiRyuhoZeiTotal1
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Bottom"
        Me.lblKazeiRyuhoZeiTotal1.Appearance = Appearance2
        Me.lblKazeiRyuhoZeiTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiTotal1.Location = New System.Drawing.Point(396, 255)
        Me.lblKazeiRyuhoZeiTotal1.Name = "lblKazeiRyuhoZeiTotal1"
        Me.lblKazeiRyuhoZeiTotal1.Size = New System.Drawing.Size(251, 24)
        Me.lblKazeiRyuhoZeiTotal1.TabIndex = 397
        Me.lblKazeiRyuhoZeiTotal1.Text = "計"
        '
        'lblKazeiRyuhoZeiTotal2
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKazeiRyuhoZeiTotal2.Appearance = Appearance1
        Me.lblKazeiRyuhoZeiTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoZeiTotal2.JustifyFull = True
        Me.lblKazeiRyuhoZeiTotal2.JustifyPaddingLeft = 60
        Me.lblKazeiRyuhoZeiTotal2.JustifyPaddingRight = 60
        Me.lblKazeiRyuhoZeiTotal2.Location = New System.Drawing.Point(396, 281)
        Me.lblKazeiRyuhoZeiTotal2.Name = "lblKazeiRyuhoZeiTotal2"
        Me.lblKazeiRyuhoZeiTotal2.Size = New System.Drawing.Size(251, 20)
        Me.lblKazeiRyuhoZeiTotal2.TabIndex = 398
        Me.lblKazeiRyuhoZeiTotal2.Text = "(5) + (6) + (7)"
        '
        'txtKazeiRyuhoKin3000UnderGaku
        '
        Me.txtKazeiRyuhoKin3000UnderGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKin3000UnderGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKin3000UnderGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoKin3000UnderGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKin3000UnderGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKin3000UnderGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKin3000UnderGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKin3000UnderGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKin3000UnderGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKin3000UnderGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKin3000UnderGaku.Location = New System.Drawing.Point(250, 84)
        Me.txtKazeiRyuhoKin3000UnderGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoKin3000UnderGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoKin3000UnderGaku.Name = "txtKazeiRyuhoKin3000UnderGaku"
        Me.txtKazeiRyuhoKin3000UnderGaku.ReadOnly = True
        Me.txtKazeiRyuhoKin3000UnderGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoKin3000UnderGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoKin3000UnderGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKin3000UnderGaku.TabIndex = 1
        Me.txtKazeiRyuhoKin3000UnderGaku.TabStop = False
        Me.txtKazeiRyuhoKin3000UnderGaku.Value = Nothing
        '
        'txtKazeiRyuhoKinOkuUnderGaku
        '
        Me.txtKazeiRyuhoKinOkuUnderGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuUnderGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKinOkuUnderGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoKinOkuUnderGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKinOkuUnderGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuUnderGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKinOkuUnderGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinOkuUnderGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuUnderGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKinOkuUnderGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinOkuUnderGaku.Location = New System.Drawing.Point(250, 152)
        Me.txtKazeiRyuhoKinOkuUnderGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoKinOkuUnderGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoKinOkuUnderGaku.Name = "txtKazeiRyuhoKinOkuUnderGaku"
        Me.txtKazeiRyuhoKinOkuUnderGaku.ReadOnly = True
        Me.txtKazeiRyuhoKinOkuUnderGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoKinOkuUnderGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoKinOkuUnderGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuUnderGaku.TabIndex = 3
        Me.txtKazeiRyuhoKinOkuUnderGaku.TabStop = False
        Me.txtKazeiRyuhoKinOkuUnderGaku.Value = Nothing
        '
        'txtKazeiRyuhoKinOkuOverGaku
        '
        Me.txtKazeiRyuhoKinOkuOverGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuOverGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKinOkuOverGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoKinOkuOverGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKinOkuOverGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinOkuOverGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKinOkuOverGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinOkuOverGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuOverGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKinOkuOverGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinOkuOverGaku.Location = New System.Drawing.Point(250, 214)
        Me.txtKazeiRyuhoKinOkuOverGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoKinOkuOverGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoKinOkuOverGaku.Name = "txtKazeiRyuhoKinOkuOverGaku"
        Me.txtKazeiRyuhoKinOkuOverGaku.ReadOnly = True
        Me.txtKazeiRyuhoKinOkuOverGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoKinOkuOverGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoKinOkuOverGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinOkuOverGaku.TabIndex = 4
        Me.txtKazeiRyuhoKinOkuOverGaku.TabStop = False
        Me.txtKazeiRyuhoKinOkuOverGaku.Value = Nothing
        '
        'txtKazeiRyuhoKinTotal
        '
        Me.txtKazeiRyuhoKinTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKinTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoKinTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKinTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKinTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKinTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKinTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKinTotal.Location = New System.Drawing.Point(250, 268)
        Me.txtKazeiRyuhoKinTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoKinTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoKinTotal.Name = "txtKazeiRyuhoKinTotal"
        Me.txtKazeiRyuhoKinTotal.ReadOnly = True
        Me.txtKazeiRyuhoKinTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoKinTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoKinTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKinTotal.TabIndex = 5
        Me.txtKazeiRyuhoKinTotal.TabStop = False
        Me.txtKazeiRyuhoKinTotal.Value = Nothing
        '
        'txtKazeiRyuhoZei3000UnderPercentGaku
        '
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Location = New System.Drawing.Point(676, 84)
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Name = "txtKazeiRyuhoZei3000UnderPercentGaku"
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.ReadOnly = True
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.TabIndex = 7
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.TabStop = False
        Me.txtKazeiRyuhoZei3000UnderPercentGaku.Value = Nothing
        '
        'txtKazeiRyuhoZeiOkuUnderPercentGaku
        '
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Location = New System.Drawing.Point(676, 152)
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Name = "txtKazeiRyuhoZeiOkuUnderPercentGaku"
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.ReadOnly = True
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.TabIndex = 9
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.TabStop = False
        Me.txtKazeiRyuhoZeiOkuUnderPercentGaku.Value = Nothing
        '
        'txtKazeiRyuhoZeiOkuOverPercentGaku
        '
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Location = New System.Drawing.Point(676, 214)
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Name = "txtKazeiRyuhoZeiOkuOverPercentGaku"
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.ReadOnly = True
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.TabIndex = 11
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.TabStop = False
        Me.txtKazeiRyuhoZeiOkuOverPercentGaku.Value = Nothing
        '
        'txtKazeiRyuhoZeiTotal
        '
        Me.txtKazeiRyuhoZeiTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoZeiTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoZeiTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoZeiTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoZeiTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoZeiTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoZeiTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoZeiTotal.Location = New System.Drawing.Point(676, 268)
        Me.txtKazeiRyuhoZeiTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKazeiRyuhoZeiTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKazeiRyuhoZeiTotal.Name = "txtKazeiRyuhoZeiTotal"
        Me.txtKazeiRyuhoZeiTotal.ReadOnly = True
        Me.txtKazeiRyuhoZeiTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.Cancel, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKazeiRyuhoZeiTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtKazeiRyuhoZeiTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoZeiTotal.TabIndex = 12
        Me.txtKazeiRyuhoZeiTotal.TabStop = False
        Me.txtKazeiRyuhoZeiTotal.Value = Nothing
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.LineWidth = 2
        Me.JalnorexLine34.Location = New System.Drawing.Point(1, 1)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(2, 1105)
        Me.JalnorexLine34.TabIndex = 48
        Me.JalnorexLine34.TabStop = False
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(2, 197)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine26.TabIndex = 454
        Me.JalnorexLine26.TabStop = False
        '
        'lblKazeiRyuhoKinOkuOverGaku1
        '
        Appearance4.TextVAlignAsString = "Bottom"
        Me.lblKazeiRyuhoKinOkuOverGaku1.Appearance = Appearance4
        Me.lblKazeiRyuhoKinOkuOverGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKazeiRyuhoKinOkuOverGaku1.JustifyFull = True
        Me.lblKazeiRyuhoKinOkuOverGaku1.JustifyPaddingLeft = 5
        Me.lblKazeiRyuhoKinOkuOverGaku1.JustifyPaddingRight = 5
        Me.lblKazeiRyuhoKinOkuOverGaku1.Location = New System.Drawing.Point(3, 201)
        Me.lblKazeiRyuhoKinOkuOverGaku1.Name = "lblKazeiRyuhoKinOkuOverGaku1"
        Me.lblKazeiRyuhoKinOkuOverGaku1.Size = New System.Drawing.Size(221, 24)
        Me.lblKazeiRyuhoKinOkuOverGaku1.TabIndex = 387
        Me.lblKazeiRyuhoKinOkuOverGaku1.Text = "年1億円相当額を超える金額"
        '
        'txtKazeiRyuhoKin3000UnderGakuTuki
        '
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.AutoSize = True
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.ClearAction = GrapeCity.Win.Input.ClearAction.Cancel
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "0", "")
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Location = New System.Drawing.Point(165, 81)
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.Name = "txtKazeiRyuhoKin3000UnderGakuTuki"
        Me.txtKazeiRyuhoKin3000UnderGakuTuki.ReadOnly = True

    End Sub
#End Region

End Class
