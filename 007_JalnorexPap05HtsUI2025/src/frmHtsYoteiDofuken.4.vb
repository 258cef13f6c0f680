Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025


Partial Public Class frmHtsYoteiDofuken
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        Dim appearance212 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance213 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance214 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance215 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance216 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance217 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance218 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance219 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance220 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance221 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        'txtKingaku04
        '
        Me.txtKingaku04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku04.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku04.TabIndex = 76
        Me.txtKingaku04.TabStop = False
        Me.txtKingaku04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku04.Value = Nothing
        '
        'txtKingaku22
        '
        Me.txtKingaku22.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku22.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku22.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku22.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku22.Location = New System.Drawing.Point(388, 557)
        Me.txtKingaku22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku22.Name = "txtKingaku22"
        Me.txtKingaku22.ReadOnly = True
        Me.txtKingaku22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku22.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku22.TabIndex = 35
        Me.txtKingaku22.TabStop = False
        Me.txtKingaku22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku22.Value = Nothing
        '
        'txtKingaku17
        '
        Me.txtKingaku17.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku17.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku17.DisabledForeColor = System.Drawing.Color.Black
        Me.txtKingaku17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku17.Location = New System.Drawing.Point(388, 360)
        Me.txtKingaku17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku17.Name = "txtKingaku17"
        Me.txtKingaku17.ReadOnly = True
        Me.txtKingaku17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku17.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku17.TabIndex = 23
        Me.txtKingaku17.TabStop = False
        Me.txtKingaku17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku17.Value = Nothing
        '
        'txtKingaku15
        '
        Me.txtKingaku15.BackColor = System.Drawing.Color.White
        Me.txtKingaku15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku15.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku15.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku15.Location = New System.Drawing.Point(712, 1066)
        Me.txtKingaku15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku15.Name = "txtKingaku15"
        Me.txtKingaku15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku15.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku15.TabIndex = 90
        Me.txtKingaku15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku15.Value = Nothing
        '
        'txtKingaku45
        '
        Me.txtKingaku45.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKingaku45.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku45.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku45.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku45.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku45.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku45.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "0", "")
        Me.txtKingaku45.Location = New System.Drawing.Point(712, 1123)
        Me.txtKingaku45.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku45.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku45.Name = "txtKingaku45"
        Me.txtKingaku45.ReadOnly = True
        Me.txtKingaku45.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku45.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku45.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku45.TabIndex = 92
        Me.txtKingaku45.TabStop = False
        Me.txtKingaku45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku45.Value = Nothing
        '
        'txtKingaku44
        '
        Me.txtKingaku44.BackColor = System.Drawing.Color.White
        Me.txtKingaku44.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku44.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku44.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku44.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku44.Location = New System.Drawing.Point(392, 1092)
        Me.txtKingaku44.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku44.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku44.Name = "txtKingaku44"
        Me.txtKingaku44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku44.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku44.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku44.TabIndex = 61
        Me.txtKingaku44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku44.Value = Nothing
        '
        'txtKingaku43
        '
        Me.txtKingaku43.BackColor = System.Drawing.Color.White
        Me.txtKingaku43.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku43.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku43.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku43.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku43.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku43.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku43.Location = New System.Drawing.Point(152, 1092)
        Me.txtKingaku43.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku43.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku43.Name = "txtKingaku43"
        Me.txtKingaku43.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku43.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku43.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku43.TabIndex = 60
        Me.txtKingaku43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku43.Value = Nothing
        '
        'txtKingaku42
        '
        Me.txtKingaku42.BackColor = System.Drawing.Color.White
        Me.txtKingaku42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku42.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku42.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku42.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku42.Location = New System.Drawing.Point(392, 1063)
        Me.txtKingaku42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku42.Name = "txtKingaku42"
        Me.txtKingaku42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku42.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku42.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku42.TabIndex = 59
        Me.txtKingaku42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku42.Value = Nothing
        '
        'txtKingaku41
        '
        Me.txtKingaku41.BackColor = System.Drawing.Color.White
        Me.txtKingaku41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku41.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku41.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku41.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku41.Location = New System.Drawing.Point(152, 1063)
        Me.txtKingaku41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku41.Name = "txtKingaku41"
        Me.txtKingaku41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku41.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku41.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku41.TabIndex = 58
        Me.txtKingaku41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku41.Value = Nothing
        '
        'txtKingaku03
        '
        Me.txtKingaku03.BackColor = System.Drawing.Color.White
        Me.txtKingaku03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKingaku03.ClearAction = GrapeCity.Win.Input.ClearAction.KeyboardAndButton
        Me.txtKingaku03.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKingaku03.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKingaku03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku03.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku03.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKingaku03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKingaku03.Location = New System.Drawing.Point(712, 486)
        Me.txtKingaku03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKingaku03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKingaku03.Name = "txtKingaku03"
        Me.txtKingaku03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKingaku03.Size = New System.Drawing.Size(108, 20)
        Me.txtKingaku03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKingaku03.TabIndex = 75
        Me.txtKingaku03.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKingaku03.Value = Nothing
        '
        'JalnorexLine64
        '
        Me.JalnorexLine64.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine64.Location = New System.Drawing.Point(508, 834)
        Me.JalnorexLine64.Name = "JalnorexLine64"
        Me.JalnorexLine64.Size = New System.Drawing.Size(316, 1)
        Me.JalnorexLine64.TabIndex = 1788
        Me.JalnorexLine64.TabStop = False
        '
        'JalnorexLine96
        '
        Me.JalnorexLine96.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine96.Location = New System.Drawing.Point(572, 1305)
        Me.JalnorexLine96.Name = "JalnorexLine96"
        Me.JalnorexLine96.Size = New System.Drawing.Size(1, 78)
        Me.JalnorexLine96.TabIndex = 2373
        Me.JalnorexLine96.TabStop = False
        '
        'txtZeirishiName
        '
        Me.txtZeirishiName.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeirishiName.HighlightText = True
        Me.txtZeirishiName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtZeirishiName.Location = New System.Drawing.Point(576, 1333)
        Me.txtZeirishiName.MaxLength = 40
        Me.txtZeirishiName.Name = "txtZeirishiName"
        Me.txtZeirishiName.ReadOnly = True
        Me.txtZeirishiName.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeirishiName.Size = New System.Drawing.Size(246, 20)
        Me.txtZeirishiName.TabIndex = 99
        Me.txtZeirishiName.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        '
        'lblZeirishiName
        '
        appearance212.TextVAlignAsString = "Middle"
        Me.lblZeirishiName.Appearance = appearance212
        Me.lblZeirishiName.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblZeirishiName.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblZeirishiName.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeirishiName.Location = New System.Drawing.Point(512, 1328)
        Me.lblZeirishiName.Name = "lblZeirishiName"
        Me.lblZeirishiName.Size = New System.Drawing.Size(60, 13)
        Me.lblZeirishiName.TabIndex = 2366
        Me.lblZeirishiName.Text = "関与税理士" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'JalnorexLine90
        '
        Me.JalnorexLine90.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine90.LineWidth = 2
        Me.JalnorexLine90.Location = New System.Drawing.Point(0, 1382)
        Me.JalnorexLine90.Name = "JalnorexLine90"
        Me.JalnorexLine90.Size = New System.Drawing.Size(826, 2)
        Me.JalnorexLine90.TabIndex = 2364
        Me.JalnorexLine90.TabStop = False
        '
        'lblBiko
        '
        appearance213.TextHAlignAsString = "Center"
        appearance213.TextVAlignAsString = "Middle"
        Me.lblBiko.Appearance = appearance213
        Me.lblBiko.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblBiko.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBiko.Location = New System.Drawing.Point(8, 1340)
        Me.lblBiko.Name = "lblBiko"
        Me.lblBiko.Size = New System.Drawing.Size(15, 42)
        Me.lblBiko.TabIndex = 2363
        Me.lblBiko.Text = "備考"
        '
        'JalnorexLine89
        '
        Me.JalnorexLine89.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine89.Location = New System.Drawing.Point(30, 1341)
        Me.JalnorexLine89.Name = "JalnorexLine89"
        Me.JalnorexLine89.Size = New System.Drawing.Size(1, 41)
        Me.JalnorexLine89.TabIndex = 2362
        Me.JalnorexLine89.TabStop = False
        '
        'lblTusanOyaHojinJigyoNendoKikan2
        '
        appearance214.TextVAlignAsString = "Middle"
        Me.lblTusanOyaHojinJigyoNendoKikan2.Appearance = appearance214
        Me.lblTusanOyaHojinJigyoNendoKikan2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanOyaHojinJigyoNendoKikan2.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanOyaHojinJigyoNendoKikan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanOyaHojinJigyoNendoKikan2.JustifyFull = True
        Me.lblTusanOyaHojinJigyoNendoKikan2.Location = New System.Drawing.Point(514, 1279)
        Me.lblTusanOyaHojinJigyoNendoKikan2.Name = "lblTusanOyaHojinJigyoNendoKikan2"
        Me.lblTusanOyaHojinJigyoNendoKikan2.Size = New System.Drawing.Size(50, 18)
        Me.lblTusanOyaHojinJigyoNendoKikan2.TabIndex = 2348
        Me.lblTusanOyaHojinJigyoNendoKikan2.Text = "の期間"
        '
        'lblTusanOyaHojinJigyoNendoKikan1
        '
        appearance215.TextVAlignAsString = "Middle"
        Me.lblTusanOyaHojinJigyoNendoKikan1.Appearance = appearance215
        Me.lblTusanOyaHojinJigyoNendoKikan1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblTusanOyaHojinJigyoNendoKikan1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblTusanOyaHojinJigyoNendoKikan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTusanOyaHojinJigyoNendoKikan1.JustifyFull = True
        Me.lblTusanOyaHojinJigyoNendoKikan1.Location = New System.Drawing.Point(514, 1256)
        Me.lblTusanOyaHojinJigyoNendoKikan1.Name = "lblTusanOyaHojinJigyoNendoKikan1"
        Me.lblTusanOyaHojinJigyoNendoKikan1.Size = New System.Drawing.Size(166, 18)
        Me.lblTusanOyaHojinJigyoNendoKikan1.TabIndex = 2348
        Me.lblTusanOyaHojinJigyoNendoKikan1.Text = "通算親法人の事業年度"
        '
        'lblJigyoNendo1
        '
        appearance216.TextVAlignAsString = "Middle"
        Me.lblJigyoNendo1.Appearance = appearance216
        Me.lblJigyoNendo1.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblJigyoNendo1.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblJigyoNendo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyoNendo1.JustifyFull = True
        Me.lblJigyoNendo1.Location = New System.Drawing.Point(514, 1213)
        Me.lblJigyoNendo1.Name = "lblJigyoNendo1"
        Me.lblJigyoNendo1.Size = New System.Drawing.Size(166, 18)
        Me.lblJigyoNendo1.TabIndex = 2348
        Me.lblJigyoNendo1.Text = "前事業年度の期間"
        '
        'lblKingaku45
        '
        appearance217.TextVAlignAsString = "Middle"
        Me.lblKingaku45.Appearance = appearance217
        Me.lblKingaku45.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblKingaku45.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lblKingaku45.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKingaku45.Location = New System.Drawing.Point(514, 1121)
        Me.lblKingaku45.Name = "lblKingaku45"
        Me.lblKingaku45.Size = New System.Drawing.Size(166, 24)
        Me.lblKingaku45.TabIndex = 2346
        Me.lblKingaku45.Text = "法第15条の4の徴収猶予を受けようとする税額"
        '
        'JalnorexLine80
        '
        Me.JalnorexLine80.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine80.Location = New System.Drawing.Point(0, 1212)
        Me.JalnorexLine80.Name = "JalnorexLine80"
        Me.JalnorexLine80.Size = New System.Drawing.Size(504, 1)
        Me.JalnorexLine80.TabIndex = 2344
        Me.JalnorexLine80.TabStop = False
        '
        'lbl16Calc15
        '
        Me.lbl16Calc15.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16Calc15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl16Calc15.IsEllipse = True
        Me.lbl16Calc15.Location = New System.Drawing.Point(662, 1104)
        Me.lbl16Calc15.Name = "lbl16Calc15"
        Me.lbl16Calc15.Size = New System.Drawing.Size(12, 12)
        Me.lbl16Calc15.TabIndex = 2341
        Me.lbl16Calc15.TabStop = False
        Me.lbl16Calc15.Text = "17"
        Me.lbl16Calc15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl16CalcSig
        '
        appearance218.TextHAlignAsString = "Center"
        appearance218.TextVAlignAsString = "Middle"
        Me.lbl16CalcSig.Appearance = appearance218
        Me.lbl16CalcSig.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl16CalcSig.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl16CalcSig.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16CalcSig.Location = New System.Drawing.Point(622, 1105)
        Me.lbl16CalcSig.Name = "lbl16CalcSig"
        Me.lbl16CalcSig.Size = New System.Drawing.Size(12, 12)
        Me.lbl16CalcSig.TabIndex = 2340
        Me.lbl16CalcSig.Text = "－"
        '
        'lbl16Calc14
        '
        Me.lbl16Calc14.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16Calc14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl16Calc14.IsEllipse = True
        Me.lbl16Calc14.Location = New System.Drawing.Point(609, 1104)
        Me.lbl16Calc14.Name = "lbl16Calc14"
        Me.lbl16Calc14.Size = New System.Drawing.Size(12, 12)
        Me.lbl16Calc14.TabIndex = 2339
        Me.lbl16Calc14.TabStop = False
        Me.lbl16Calc14.Text = "16"
        Me.lbl16Calc14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl14CalcSig04
        '
        appearance219.TextHAlignAsString = "Center"
        appearance219.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig04.Appearance = appearance219
        Me.lbl14CalcSig04.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig04.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl14CalcSig04.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig04.Location = New System.Drawing.Point(624, 1040)
        Me.lbl14CalcSig04.Name = "lbl14CalcSig04"
        Me.lbl14CalcSig04.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig04.TabIndex = 2337
        Me.lbl14CalcSig04.Text = "-"
        '
        'lbl14CalcSig03
        '
        appearance220.TextHAlignAsString = "Center"
        appearance220.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig03.Appearance = appearance220
        Me.lbl14CalcSig03.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig03.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
        Me.lbl14CalcSig03.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14CalcSig03.Location = New System.Drawing.Point(600, 1040)
        Me.lbl14CalcSig03.Name = "lbl14CalcSig03"
        Me.lbl14CalcSig03.Size = New System.Drawing.Size(12, 16)
        Me.lbl14CalcSig03.TabIndex = 2334
        Me.lbl14CalcSig03.Text = "-"
        '
        'lbl14CalcSig06
        '
        appearance221.TextHAlignAsString = "Center"
        appearance221.TextVAlignAsString = "Middle"
        Me.lbl14CalcSig06.Appearance = appearance221
        Me.lbl14CalcSig06.BackColorInternal = System.Drawing.Color.Transparent
        Me.lbl14CalcSig06.BorderStyleInner = Infragistics.Win.UIElementBorderStyle.None
    End Sub
End Class
