Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Framework.Utility
Imports Jalnorex.Pap05.Framework.Database
Imports Jalnorex.Pap05.Framework.Database.Entity
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025.Const
Imports Jalnorex.Pap05.Common.Hts.Const

Partial Public Class frmHtsWB12x13
    Inherits frmHtsTreePageBase3

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'txtM5_From
        '
        Me.txtM5_From.Location = New System.Drawing.Point(86, 615)
        Me.txtM5_From.Month = 0
        Me.txtM5_From.Name = "txtM5_From"
        Me.txtM5_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM5_From.TabIndex = 55
        Me.txtM5_From.Value = New Date(CType(0, Long))
        Me.txtM5_From.Year = 0
        '
        'txtM6_No27
        '
        Me.txtM6_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No27.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No27.Location = New System.Drawing.Point(656, 645)
        Me.txtM6_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No27.Name = "txtM6_No27"
        Me.txtM6_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No27.TabIndex = 70
        Me.txtM6_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No27.Value = Nothing
        '
        'txtM6_No26
        '
        Me.txtM6_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No26.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No26.Location = New System.Drawing.Point(560, 645)
        Me.txtM6_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No26.Name = "txtM6_No26"
        Me.txtM6_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No26.TabIndex = 69
        Me.txtM6_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No26.Value = Nothing
        '
        'txtM6_No25
        '
        Me.txtM6_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No25.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No25.Location = New System.Drawing.Point(464, 645)
        Me.txtM6_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No25.Name = "txtM6_No25"
        Me.txtM6_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No25.TabIndex = 68
        Me.txtM6_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No25.Value = Nothing
        '
        'txtM6_No24
        '
        Me.txtM6_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No24.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No24.Location = New System.Drawing.Point(369, 645)
        Me.txtM6_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No24.Name = "txtM6_No24"
        Me.txtM6_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No24.TabIndex = 67
        Me.txtM6_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No24.Value = Nothing
        '
        'txtM6_No23
        '
        Me.txtM6_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No23.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No23.Location = New System.Drawing.Point(273, 645)
        Me.txtM6_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No23.Name = "txtM6_No23"
        Me.txtM6_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No23.TabIndex = 66
        Me.txtM6_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No23.Value = Nothing
        '
        'txtM6_No22
        '
        Me.txtM6_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtM6_No22.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtM6_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtM6_No22.Location = New System.Drawing.Point(177, 645)
        Me.txtM6_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtM6_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtM6_No22.Name = "txtM6_No22"
        Me.txtM6_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtM6_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtM6_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtM6_No22.TabIndex = 65
        Me.txtM6_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtM6_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtM6_No22.Value = Nothing
        '
        'txtM6_To
        '
        Me.txtM6_To.BackColor = System.Drawing.Color.White
        Me.txtM6_To.ButtonWidth = 10
        Me.txtM6_To.Day = 0
        Me.txtM6_To.DefaultValue = New Date(CType(0, Long))
        Me.txtM6_To.Era = ""
        Me.txtM6_To.EraNumber = 0
        Me.txtM6_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtM6_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_To.Location = New System.Drawing.Point(86, 649)
        Me.txtM6_To.Month = 0
        Me.txtM6_To.Name = "txtM6_To"
        Me.txtM6_To.Size = New System.Drawing.Size(85, 11)
        Me.txtM6_To.TabIndex = 64
        Me.txtM6_To.Value = New Date(CType(0, Long))
        Me.txtM6_To.Year = 0
        '
        'txtM6_From
        '
        Me.txtM6_From.BackColor = System.Drawing.Color.White
        Me.txtM6_From.ButtonWidth = 10
        Me.txtM6_From.Day = 0
        Me.txtM6_From.DefaultValue = New Date(CType(0, Long))
        Me.txtM6_From.Era = ""
        Me.txtM6_From.EraNumber = 0
        Me.txtM6_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtM6_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtM6_From.Location = New System.Drawing.Point(86, 638)
        Me.txtM6_From.Month = 0
        Me.txtM6_From.Name = "txtM6_From"
        Me.txtM6_From.Size = New System.Drawing.Size(85, 11)
        Me.txtM6_From.TabIndex = 63
        Me.txtM6_From.Value = New Date(CType(0, Long))
        Me.txtM6_From.Year = 0
        '
        'txtToki_No22
        '
        Me.txtToki_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToki_No22.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToki_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToki_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToki_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToki_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToki_No22.Location = New System.Drawing.Point(177, 664)
        Me.txtToki_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToki_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToki_No22.Name = "txtToki_No22"
        Me.txtToki_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToki_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtToki_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToki_No22.TabIndex = 71
        Me.txtToki_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToki_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToki_No22.Value = Nothing
        '
        'txtToki_No27
        '
        Me.txtToki_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtToki_No27.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtToki_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToki_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToki_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToki_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtToki_No27.Location = New System.Drawing.Point(656, 664)
        Me.txtToki_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtToki_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtToki_No27.Name = "txtToki_No27"
        Me.txtToki_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtToki_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtToki_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtToki_No27.TabIndex = 72
        Me.txtToki_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtToki_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtToki_No27.Value = Nothing
        '
        'txtKei_No27
        '
        Me.txtKei_No27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No27.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No27.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No27.Location = New System.Drawing.Point(656, 687)
        Me.txtKei_No27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No27.Name = "txtKei_No27"
        Me.txtKei_No27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No27.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No27.TabIndex = 78
        Me.txtKei_No27.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No27.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No27.Value = Nothing
        '
        'txtKei_No26
        '
        Me.txtKei_No26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No26.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No26.Location = New System.Drawing.Point(560, 687)
        Me.txtKei_No26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No26.Name = "txtKei_No26"
        Me.txtKei_No26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No26.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No26.TabIndex = 77
        Me.txtKei_No26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No26.Value = Nothing
        '
        'txtKei_No25
        '
        Me.txtKei_No25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No25.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No25.Location = New System.Drawing.Point(464, 687)
        Me.txtKei_No25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No25.Name = "txtKei_No25"
        Me.txtKei_No25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No25.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No25.TabIndex = 76
        Me.txtKei_No25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No25.Value = Nothing
        '
        'txtKei_No24
        '
        Me.txtKei_No24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No24.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No24.Location = New System.Drawing.Point(369, 687)
        Me.txtKei_No24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No24.Name = "txtKei_No24"
        Me.txtKei_No24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No24.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No24.TabIndex = 75
        Me.txtKei_No24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No24.Value = Nothing
        '
        'txtKei_No23
        '
        Me.txtKei_No23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No23.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No23.Location = New System.Drawing.Point(273, 687)
        Me.txtKei_No23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No23.Name = "txtKei_No23"
        Me.txtKei_No23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No23.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No23.TabIndex = 74
        Me.txtKei_No23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No23.Value = Nothing
        '
        'txtKei_No22
        '
        Me.txtKei_No22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKei_No22.ClearAction = GrapeCity.Win.Input.ClearAction.Null
        Me.txtKei_No22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKei_No22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtKei_No22.Location = New System.Drawing.Point(177, 687)
        Me.txtKei_No22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKei_No22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKei_No22.Name = "txtKei_No22"
        Me.txtKei_No22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.DropDownCalculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKei_No22.Size = New System.Drawing.Size(93, 14)
        Me.txtKei_No22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKei_No22.TabIndex = 73
        Me.txtKei_No22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKei_No22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKei_No22.Value = Nothing
        '
        'txtM11_No28
        '
        Me.txtM11_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM11_No28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM11_No28.HighlightText = True
        Me.txtM11_No28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM11_No28.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtM11_No28.IsScaleChanging = False
        Me.txtM11_No28.Location = New System.Drawing.Point(373, 723)
        Me.txtM11_No28.MaxLength = 16
        Me.txtM11_No28.MaxRow = 2
        Me.txtM11_No28.Name = "txtM11_No28"
        Me.txtM11_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM11_No28.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM11_No28.Size = New System.Drawing.Size(83, 24)
        Me.txtM11_No28.TabIndex = 79
        Me.txtM11_No28.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
        '
        'txtM22_No28
        '
        Me.txtM22_No28.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
        Me.txtM22_No28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtM22_No28.HighlightText = True
        Me.txtM22_No28.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtM22_No28.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Automatic
        Me.txtM22_No28.IsScaleChanging = False
        Me.txtM22_No28.Location = New System.Drawing.Point(470, 723)
        Me.txtM22_No28.MaxLength = 16
        Me.txtM22_No28.MaxRow = 2
        Me.txtM22_No28.Name = "txtM22_No28"
        Me.txtM22_No28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtM22_No28.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(161, Byte), Integer))
        Me.txtM22_No28.Size = New System.Drawing.Size(83, 24)
        Me.txtM22_No28.TabIndex = 88
        Me.txtM22_No28.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9.0!, System.Drawing.FontStyle.Bold), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.None, 5000, False)
    End Sub

End Class
