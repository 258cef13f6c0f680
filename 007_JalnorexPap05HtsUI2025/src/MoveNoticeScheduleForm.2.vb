Imports GrapeCity.Win.Input
Imports GrapeCity.Win.MultiRow
Imports Jalnorex.Pap05.Framework.Common.Log
Imports Jalnorex.Pap05.Framework.UI.Grid
Imports Jalnorex.Pap05.Framework.Common.Utility
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Gsk.Data
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025

Partial Public Class frmHtsY06x04x03
    Inherits frmHtsShinkokushoYoteiInputTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.pnlRight.Controls.Add(Me.JalnorexLine63)
        Me.pnlRight.Controls.Add(Me.lblSpecialShuUnder)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderTsukiDown)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverTsukiDown)
        Me.pnlRight.Controls.Add(Me.lblSpecialShuOver)
        Me.pnlRight.Controls.Add(Me.JalnorexLine61)
        Me.pnlRight.Controls.Add(Me.YenLabel2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine39)
        Me.pnlRight.Controls.Add(Me.YenLabel1)
        Me.pnlRight.Controls.Add(Me.lblShutaruTokubetsuku2)
        Me.pnlRight.Controls.Add(Me.lblShutaruTokubetsuku1)
        Me.pnlRight.Controls.Add(Me.lblTokubetsukuNomi)
        Me.pnlRight.Controls.Add(Me.JalnorexLine41)
        Me.pnlRight.Controls.Add(Me.lblZeigakuCalc2)
        Me.pnlRight.Controls.Add(Me.lblZeigakuCalc1)
        Me.pnlRight.Controls.Add(Me.lblKusu)
        Me.pnlRight.Controls.Add(Me.JalnorexLine40)
        Me.pnlRight.Controls.Add(Me.lblTsukisu)
        Me.pnlRight.Controls.Add(Me.lblZeiritsu)
        Me.pnlRight.Controls.Add(Me.lblKbn)
        Me.pnlRight.Controls.Add(Me.lblKintoWarigakuCalc)
        Me.pnlRight.Controls.Add(Me.txtOldTsuki)
        Me.pnlRight.Controls.Add(Me.lblOldTsuki)
        Me.pnlRight.Controls.Add(Me.txtJuJimushoKasho)
        Me.pnlRight.Controls.Add(Me.lblJuAddress)
        Me.pnlRight.Controls.Add(Me.JuKbnThirdRadio)
        Me.pnlRight.Controls.Add(Me.JuKbnSecondRadio)
        Me.pnlRight.Controls.Add(Me.JuKbnFirstRadio)
        Me.pnlRight.Controls.Add(Me.txtJuAddress)
        Me.pnlRight.Controls.Add(Me.lblKuikinaiJimusho1)
        Me.pnlRight.Controls.Add(Me.lblHaishi)
        Me.pnlRight.Controls.Add(Me.lblSecchi)
        Me.pnlRight.Controls.Add(Me.lblIdoKbn)
        Me.pnlRight.Controls.Add(Me.JalnorexLine31)
        Me.pnlRight.Controls.Add(Me.lblOld)
        Me.pnlRight.Controls.Add(Me.JalnorexLine42)
        Me.pnlRight.Controls.Add(Me.JalnorexLine37)
        Me.pnlRight.Controls.Add(Me.JalnorexLine36)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuUnderTsukiUp)
        Me.pnlRight.Controls.Add(Me.txtSpecialShuOverTsukiUp)
        Me.pnlRight.Controls.Add(Me.JalnorexLine33)
        Me.pnlRight.Controls.Add(Me.JalnorexLine30)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine28)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.JalnorexLine25)
        Me.pnlRight.Controls.Add(Me.JalnorexLine24)
        Me.pnlRight.Controls.Add(Me.JalnorexLine22)
        Me.pnlRight.Controls.Add(Me.lblJuJimushoKasho)
        Me.pnlRight.Controls.Add(Me.lblJimushoIdo)
        Me.pnlRight.Controls.Add(Me.txtJuName)
        Me.pnlRight.Controls.Add(Me.JalnorexLine65)
        Me.pnlRight.Controls.Add(Me.JalnorexLine66)
        Me.pnlRight.Controls.Add(Me.JalnorexLine67)
        Me.pnlRight.Controls.Add(Me.JalnorexLine68)
        Me.pnlRight.Controls.Add(Me.JalnorexLine80)
        Me.pnlRight.Location = New System.Drawing.Point(401, -2)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(402, 1071)
        Me.pnlRight.TabIndex = 2
        Me.pnlRight.TabStop = True
        '
        'txtOtherSpecialUnderCalcDown
        '
        Me.txtOtherSpecialUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSpecialUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcDown.Location = New System.Drawing.Point(300, 933)
        Me.txtOtherSpecialUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialUnderCalcDown.Name = "txtOtherSpecialUnderCalcDown"
        Me.txtOtherSpecialUnderCalcDown.ReadOnly = True
        Me.txtOtherSpecialUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderCalcDown.TabIndex = 58
        Me.txtOtherSpecialUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherSpecialUnderCalcDown.Value = Nothing
        '
        'txtOtherSpecialUnderCalcUp
        '
        Me.txtOtherSpecialUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSpecialUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialUnderCalcUp.Location = New System.Drawing.Point(300, 889)
        Me.txtOtherSpecialUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialUnderCalcUp.Name = "txtOtherSpecialUnderCalcUp"
        Me.txtOtherSpecialUnderCalcUp.ReadOnly = True
        Me.txtOtherSpecialUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialUnderCalcUp.TabIndex = 55
        Me.txtOtherSpecialUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherSpecialUnderCalcUp.Value = Nothing
        '
        'txtOtherSpecialOverCalcDown
        '
        Me.txtOtherSpecialOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSpecialOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcDown.Location = New System.Drawing.Point(300, 845)
        Me.txtOtherSpecialOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialOverCalcDown.Name = "txtOtherSpecialOverCalcDown"
        Me.txtOtherSpecialOverCalcDown.ReadOnly = True
        Me.txtOtherSpecialOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverCalcDown.TabIndex = 51
        Me.txtOtherSpecialOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherSpecialOverCalcDown.Value = Nothing
        '
        'txtOtherSpecialOverCalcUp
        '
        Me.txtOtherSpecialOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherSpecialOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherSpecialOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherSpecialOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherSpecialOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherSpecialOverCalcUp.Location = New System.Drawing.Point(300, 801)
        Me.txtOtherSpecialOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherSpecialOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherSpecialOverCalcUp.Name = "txtOtherSpecialOverCalcUp"
        Me.txtOtherSpecialOverCalcUp.ReadOnly = True
        Me.txtOtherSpecialOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherSpecialOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherSpecialOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherSpecialOverCalcUp.TabIndex = 48
        Me.txtOtherSpecialOverCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherSpecialOverCalcUp.Value = Nothing
        '
        'txtOtherDofukenCalc
        '
        Me.txtOtherDofukenCalc.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtOtherDofukenCalc.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOtherDofukenCalc.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtOtherDofukenCalc.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenCalc.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherDofukenCalc.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtOtherDofukenCalc.Location = New System.Drawing.Point(300, 757)
        Me.txtOtherDofukenCalc.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtOtherDofukenCalc.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtOtherDofukenCalc.Name = "txtOtherDofukenCalc"
        Me.txtOtherDofukenCalc.ReadOnly = True
        Me.txtOtherDofukenCalc.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOtherDofukenCalc.Size = New System.Drawing.Size(97, 24)
        Me.txtOtherDofukenCalc.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtOtherDofukenCalc.TabIndex = 44
        Me.txtOtherDofukenCalc.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOtherDofukenCalc.Value = Nothing
        '
        'txtSpecialJuUnderCalcDown
        '
        Me.txtSpecialJuUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialJuUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcDown.Location = New System.Drawing.Point(300, 713)
        Me.txtSpecialJuUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuUnderCalcDown.Name = "txtSpecialJuUnderCalcDown"
        Me.txtSpecialJuUnderCalcDown.ReadOnly = True
        Me.txtSpecialJuUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderCalcDown.TabIndex = 41
        Me.txtSpecialJuUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialJuUnderCalcDown.Value = Nothing
        '
        'txtSpecialJuUnderCalcUp
        '
        Me.txtSpecialJuUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialJuUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuUnderCalcUp.Location = New System.Drawing.Point(300, 669)
        Me.txtSpecialJuUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuUnderCalcUp.Name = "txtSpecialJuUnderCalcUp"
        Me.txtSpecialJuUnderCalcUp.ReadOnly = True
        Me.txtSpecialJuUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuUnderCalcUp.TabIndex = 38
        Me.txtSpecialJuUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialJuUnderCalcUp.Value = Nothing
        '
        'txtSpecialJuOverCalcDown
        '
        Me.txtSpecialJuOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialJuOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcDown.Location = New System.Drawing.Point(300, 625)
        Me.txtSpecialJuOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuOverCalcDown.Name = "txtSpecialJuOverCalcDown"
        Me.txtSpecialJuOverCalcDown.ReadOnly = True
        Me.txtSpecialJuOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcDown.TabIndex = 34
        Me.txtSpecialJuOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialJuOverCalcDown.Value = Nothing
        '
        'txtSpecialJuOverCalcUp
        '
        Me.txtSpecialJuOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialJuOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialJuOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialJuOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialJuOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialJuOverCalcUp.Location = New System.Drawing.Point(300, 581)
        Me.txtSpecialJuOverCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialJuOverCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialJuOverCalcUp.Name = "txtSpecialJuOverCalcUp"
        Me.txtSpecialJuOverCalcUp.ReadOnly = True
        Me.txtSpecialJuOverCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialJuOverCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialJuOverCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialJuOverCalcUp.TabIndex = 31
        Me.txtSpecialJuOverCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialJuOverCalcUp.Value = Nothing
        '
        'txtSpecialShuUnderCalcDown
        '
        Me.txtSpecialShuUnderCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuUnderCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialShuUnderCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcDown.Location = New System.Drawing.Point(300, 537)
        Me.txtSpecialShuUnderCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuUnderCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuUnderCalcDown.Name = "txtSpecialShuUnderCalcDown"
        Me.txtSpecialShuUnderCalcDown.ReadOnly = True
        Me.txtSpecialShuUnderCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShuUnderCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuUnderCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcDown.TabIndex = 27
        Me.txtSpecialShuUnderCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShuUnderCalcDown.Value = Nothing
        '
        'txtSpecialShuUnderCalcUp
        '
        Me.txtSpecialShuUnderCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuUnderCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuUnderCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialShuUnderCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuUnderCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuUnderCalcUp.Location = New System.Drawing.Point(300, 493)
        Me.txtSpecialShuUnderCalcUp.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuUnderCalcUp.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuUnderCalcUp.Name = "txtSpecialShuUnderCalcUp"
        Me.txtSpecialShuUnderCalcUp.ReadOnly = True
        Me.txtSpecialShuUnderCalcUp.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShuUnderCalcUp.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuUnderCalcUp.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuUnderCalcUp.TabIndex = 25
        Me.txtSpecialShuUnderCalcUp.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShuUnderCalcUp.Value = Nothing
        '
        'txtSpecialShuOverCalcDown
        '
        Me.txtSpecialShuOverCalcDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuOverCalcDown.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverCalcDown.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialShuOverCalcDown.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcDown.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverCalcDown.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcDown.Location = New System.Drawing.Point(300, 449)
        Me.txtSpecialShuOverCalcDown.MaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txtSpecialShuOverCalcDown.MinValue = New Decimal(New Integer() {99999999, 0, 0, -2147483648})
        Me.txtSpecialShuOverCalcDown.Name = "txtSpecialShuOverCalcDown"
        Me.txtSpecialShuOverCalcDown.ReadOnly = True
        Me.txtSpecialShuOverCalcDown.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShuOverCalcDown.Size = New System.Drawing.Size(97, 24)
        Me.txtSpecialShuOverCalcDown.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcDown.TabIndex = 22
        Me.txtSpecialShuOverCalcDown.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShuOverCalcDown.Value = Nothing
        '
        'txtSpecialShuOverCalcUp
        '
        Me.txtSpecialShuOverCalcUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSpecialShuOverCalcUp.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShuOverCalcUp.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtSpecialShuOverCalcUp.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcUp.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShuOverCalcUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShuOverCalcUp.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShuOverCalcUp.Location = New System.Drawing.Point(300, 406)
    End Sub

End Class
