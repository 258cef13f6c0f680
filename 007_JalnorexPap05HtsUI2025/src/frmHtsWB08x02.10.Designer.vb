Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Attribute
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Report
Imports Jalnorex.Pap05.Framework.Service.Component.GSK
Imports Jalnorex.Pap05.Hts.Data2025

Partial Public Class frmHtsWB08x02
    Inherits frmHtsTreePageBase3


    '''<summary>
    '''デザイナーのサポートに必要なメソッドです。
    ''' このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.txtM2_No15_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No15_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No15_Over.Name = "txtM2_No15_Over"
        Me.txtM2_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No15_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No15_Over.TabIndex = 67
        Me.txtM2_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No15_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No15_Over.Value = Nothing
        '
        'txtM2_No16_Over
        '
        Me.txtM2_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM2_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No16_Over.Location = New System.Drawing.Point(435, 573)
        Me.txtM2_No16_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No16_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No16_Over.Name = "txtM2_No16_Over"
        Me.txtM2_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No16_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No16_Over.TabIndex = 70
        Me.txtM2_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No16_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No16_Over.Value = Nothing
        '
        'txtM2_No17_Over
        '
        Me.txtM2_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM2_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM2_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM2_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM2_No17_Over.Location = New System.Drawing.Point(435, 605)
        Me.txtM2_No17_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM2_No17_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM2_No17_Over.Name = "txtM2_No17_Over"
        Me.txtM2_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM2_No17_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM2_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM2_No17_Over.TabIndex = 73
        Me.txtM2_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM2_No17_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM2_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM2_No17_Over.Value = Nothing
        '
        'txtM3_No10_Over
        '
        Me.txtM3_No10_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No10_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No10_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No10_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No10_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No10_Over.Location = New System.Drawing.Point(542, 382)
        Me.txtM3_No10_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No10_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No10_Over.Name = "txtM3_No10_Over"
        Me.txtM3_No10_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No10_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No10_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No10_Over.TabIndex = 95
        Me.txtM3_No10_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No10_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No10_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No10_Over.Value = Nothing
        '
        'txtM3_No13_Over
        '
        Me.txtM3_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No13_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No13_Over.Location = New System.Drawing.Point(542, 473)
        Me.txtM3_No13_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No13_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No13_Over.Name = "txtM3_No13_Over"
        Me.txtM3_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No13_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No13_Over.TabIndex = 102
        Me.txtM3_No13_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No13_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No13_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No13_Over.Value = Nothing
        '
        'txtM3_No14_Over
        '
        Me.txtM3_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No14_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No14_Over.Location = New System.Drawing.Point(542, 504)
        Me.txtM3_No14_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No14_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No14_Over.Name = "txtM3_No14_Over"
        Me.txtM3_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No14_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No14_Over.TabIndex = 105
        Me.txtM3_No14_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No14_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No14_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No14_Over.Value = Nothing
        '
        'txtM3_No15_Over
        '
        Me.txtM3_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No15_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No15_Over.Location = New System.Drawing.Point(542, 539)
        Me.txtM3_No15_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No15_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No15_Over.Name = "txtM3_No15_Over"
        Me.txtM3_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No15_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No15_Over.TabIndex = 108
        Me.txtM3_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No15_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No15_Over.Value = Nothing
        '
        'txtM3_No16_Over
        '
        Me.txtM3_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No16_Over.Location = New System.Drawing.Point(542, 573)
        Me.txtM3_No16_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No16_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No16_Over.Name = "txtM3_No16_Over"
        Me.txtM3_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No16_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No16_Over.TabIndex = 111
        Me.txtM3_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No16_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No16_Over.Value = Nothing
        '
        'txtM3_No17_Over
        '
        Me.txtM3_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM3_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM3_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM3_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM3_No17_Over.Location = New System.Drawing.Point(542, 605)
        Me.txtM3_No17_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM3_No17_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM3_No17_Over.Name = "txtM3_No17_Over"
        Me.txtM3_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM3_No17_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM3_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM3_No17_Over.TabIndex = 114
        Me.txtM3_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM3_No17_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM3_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM3_No17_Over.Value = Nothing
        '
        'txtM4_No10_Over
        '
        Me.txtM4_No10_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No10_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No10_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No10_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No10_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No10_Over.Location = New System.Drawing.Point(648, 382)
        Me.txtM4_No10_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No10_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No10_Over.Name = "txtM4_No10_Over"
        Me.txtM4_No10_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No10_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No10_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No10_Over.TabIndex = 136
        Me.txtM4_No10_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No10_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No10_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No10_Over.Value = Nothing
        '
        'txtM4_No13_Over
        '
        Me.txtM4_No13_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No13_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No13_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No13_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No13_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No13_Over.Location = New System.Drawing.Point(648, 473)
        Me.txtM4_No13_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No13_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No13_Over.Name = "txtM4_No13_Over"
        Me.txtM4_No13_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No13_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No13_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No13_Over.TabIndex = 143
        Me.txtM4_No13_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No13_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No13_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No13_Over.Value = Nothing
        '
        'txtM4_No14_Over
        '
        Me.txtM4_No14_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No14_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No14_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No14_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No14_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No14_Over.Location = New System.Drawing.Point(648, 504)
        Me.txtM4_No14_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No14_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No14_Over.Name = "txtM4_No14_Over"
        Me.txtM4_No14_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No14_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No14_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No14_Over.TabIndex = 146
        Me.txtM4_No14_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No14_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No14_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No14_Over.Value = Nothing
        '
        'txtM4_No15_Over
        '
        Me.txtM4_No15_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No15_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No15_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No15_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No15_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No15_Over.Location = New System.Drawing.Point(648, 539)
        Me.txtM4_No15_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No15_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No15_Over.Name = "txtM4_No15_Over"
        Me.txtM4_No15_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No15_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No15_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No15_Over.TabIndex = 149
        Me.txtM4_No15_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No15_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No15_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No15_Over.Value = Nothing
        '
        'txtM4_No16_Over
        '
        Me.txtM4_No16_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No16_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No16_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No16_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No16_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No16_Over.Location = New System.Drawing.Point(648, 573)
        Me.txtM4_No16_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No16_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No16_Over.Name = "txtM4_No16_Over"
        Me.txtM4_No16_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No16_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No16_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No16_Over.TabIndex = 152
        Me.txtM4_No16_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No16_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No16_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No16_Over.Value = Nothing
        '
        'txtM4_No17_Over
        '
        Me.txtM4_No17_Over.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM4_No17_Over.ClearAction = GrapeCity.Win.Input.ClearAction.TextIsEmpty
        Me.txtM4_No17_Over.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No17_Over.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17_Over.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM4_No17_Over.Format = New GrapeCity.Win.Input.NumberFormat("#,###,###,##0.00", "", "", "-", "", "", "")
        Me.txtM4_No17_Over.Location = New System.Drawing.Point(648, 605)
        Me.txtM4_No17_Over.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 131072})
        Me.txtM4_No17_Over.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147352576})
        Me.txtM4_No17_Over.Name = "txtM4_No17_Over"
        Me.txtM4_No17_Over.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM4_No17_Over.Size = New System.Drawing.Size(77, 14)
        Me.txtM4_No17_Over.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM4_No17_Over.TabIndex = 155
        Me.txtM4_No17_Over.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtM4_No17_Over.TextMargins = New GrapeCity.Win.Input.Margins(0, 0, 1, 1)
        Me.txtM4_No17_Over.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM4_No17_Over.Value = Nothing
    End Sub

End Class
