Imports Jalnorex.Pap05.Framework
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common.Data

Partial Public Class frmHtsC06x05x06x03
    Inherits frmHtsTreePageBase

    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Dim appearance262 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance263 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance264 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance265 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance266 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance267 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance268 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance269 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance270 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance271 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance272 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance273 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance274 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance275 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance276 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance277 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance278 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance279 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance280 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim appearance281 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtHikazeiShunyukazeiJigyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShunyukazeiJigyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHikazeiShunyukazeiJigyogaku.Value = Nothing
        '
        'txtHikazeiShotokukazeiJigyogaku
        '
        Me.txtHikazeiShotokukazeiJigyogaku.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikazeiShotokukazeiJigyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtHikazeiShotokukazeiJigyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJigyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJigyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikazeiShotokukazeiJigyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHikazeiShotokukazeiJigyogaku.Location = New System.Drawing.Point(278, 267)
        Me.txtHikazeiShotokukazeiJigyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikazeiShotokukazeiJigyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikazeiShotokukazeiJigyogaku.Name = "txtHikazeiShotokukazeiJigyogaku"
        Me.txtHikazeiShotokukazeiJigyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtHikazeiShotokukazeiJigyogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtHikazeiShotokukazeiJigyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikazeiShotokukazeiJigyogaku.TabIndex = 6
        Me.txtHikazeiShotokukazeiJigyogaku.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHikazeiShotokukazeiJigyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHikazeiShotokukazeiJigyogaku.Value = Nothing
        '
        'lblHikazeiShotokukazeiJigyogakuYen
        '
        Me.lblHikazeiShotokukazeiJigyogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance262.TextHAlignAsString = "Center"
        appearance262.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJigyogakuYen.Appearance = appearance262
        Me.lblHikazeiShotokukazeiJigyogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJigyogakuYen.Location = New System.Drawing.Point(391, 249)
        Me.lblHikazeiShotokukazeiJigyogakuYen.Name = "lblHikazeiShotokukazeiJigyogakuYen"
        Me.lblHikazeiShotokukazeiJigyogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblHikazeiShotokukazeiJigyogakuYen.TabIndex = 2392
        Me.lblHikazeiShotokukazeiJigyogakuYen.Text = "円"
        '
        'txtRodoshaHakenKojogaku
        '
        Me.txtRodoshaHakenKojogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenKojogaku.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenKojogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtRodoshaHakenKojogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenKojogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenKojogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenKojogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenKojogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenKojogaku.Location = New System.Drawing.Point(686, 113)
        Me.txtRodoshaHakenKojogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaHakenKojogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaHakenKojogaku.Name = "txtRodoshaHakenKojogaku"
        Me.txtRodoshaHakenKojogaku.ReadOnly = True
        Me.txtRodoshaHakenKojogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtRodoshaHakenKojogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtRodoshaHakenKojogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenKojogaku.TabIndex = 5
        Me.txtRodoshaHakenKojogaku.TabStop = False
        Me.txtRodoshaHakenKojogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRodoshaHakenKojogaku.Value = Nothing
        '
        'txtRodoshaHakenShogaku
        '
        Me.txtRodoshaHakenShogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenShogaku.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenShogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtRodoshaHakenShogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenShogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenShogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenShogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenShogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenShogaku.Location = New System.Drawing.Point(686, 51)
        Me.txtRodoshaHakenShogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaHakenShogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaHakenShogaku.Name = "txtRodoshaHakenShogaku"
        Me.txtRodoshaHakenShogaku.ReadOnly = True
        Me.txtRodoshaHakenShogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtRodoshaHakenShogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtRodoshaHakenShogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenShogaku.TabIndex = 4
        Me.txtRodoshaHakenShogaku.TabStop = False
        Me.txtRodoshaHakenShogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRodoshaHakenShogaku.Value = Nothing
        '
        'lblRodoshaHakenShogakuYen
        '
        Me.lblRodoshaHakenShogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance263.TextHAlignAsString = "Center"
        appearance263.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenShogakuYen.Appearance = appearance263
        Me.lblRodoshaHakenShogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenShogakuYen.Location = New System.Drawing.Point(799, 33)
        Me.lblRodoshaHakenShogakuYen.Name = "lblRodoshaHakenShogakuYen"
        Me.lblRodoshaHakenShogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblRodoshaHakenShogakuYen.TabIndex = 2389
        Me.lblRodoshaHakenShogakuYen.Text = "円"
        '
        'txtRodoshaHakenHakensakiShiharaiKingakuTotal
        '
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Location = New System.Drawing.Point(278, 175)
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Name = "txtRodoshaHakenHakensakiShiharaiKingakuTotal"
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.ReadOnly = True
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Size = New System.Drawing.Size(126, 20)
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.TabIndex = 3
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.TabStop = False
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRodoshaHakenHakensakiShiharaiKingakuTotal.Value = Nothing
        '
        'txtRodoshaHakenHoshuKyuyogakuTotal
        '
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Location = New System.Drawing.Point(278, 113)
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Name = "txtRodoshaHakenHoshuKyuyogakuTotal"
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.ReadOnly = True
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Size = New System.Drawing.Size(126, 20)
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.TabIndex = 2
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.TabStop = False
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRodoshaHakenHoshuKyuyogakuTotal.Value = Nothing
        '
        'lblRodoshaHakenHoshuKyuyogakuYen
        '
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        appearance264.TextHAlignAsString = "Center"
        appearance264.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Appearance = appearance264
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Location = New System.Drawing.Point(391, 33)
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Name = "lblRodoshaHakenHoshuKyuyogakuYen"
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Size = New System.Drawing.Size(15, 15)
        Me.lblRodoshaHakenHoshuKyuyogakuYen.TabIndex = 2378
        Me.lblRodoshaHakenHoshuKyuyogakuYen.Text = "円"
        '
        'txtRodoshaHakenHoshuKyuyogaku
        '
        Me.txtRodoshaHakenHoshuKyuyogaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHoshuKyuyogaku.CalculateValue = New System.Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRodoshaHakenHoshuKyuyogaku.ClearAction = GrapeCity.Win.Input.ClearAction.UndoClear
        Me.txtRodoshaHakenHoshuKyuyogaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtRodoshaHakenHoshuKyuyogaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHoshuKyuyogaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHoshuKyuyogaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRodoshaHakenHoshuKyuyogaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtRodoshaHakenHoshuKyuyogaku.Location = New System.Drawing.Point(278, 51)
        Me.txtRodoshaHakenHoshuKyuyogaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtRodoshaHakenHoshuKyuyogaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtRodoshaHakenHoshuKyuyogaku.Name = "txtRodoshaHakenHoshuKyuyogaku"
        Me.txtRodoshaHakenHoshuKyuyogaku.ReadOnly = True
        Me.txtRodoshaHakenHoshuKyuyogaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.[Error], GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PrevControl})
        Me.txtRodoshaHakenHoshuKyuyogaku.Size = New System.Drawing.Size(126, 20)
        Me.txtRodoshaHakenHoshuKyuyogaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtRodoshaHakenHoshuKyuyogaku.TabIndex = 1
        Me.txtRodoshaHakenHoshuKyuyogaku.TabStop = False
        Me.txtRodoshaHakenHoshuKyuyogaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtRodoshaHakenHoshuKyuyogaku.Value = Nothing
        '
        'lblHikazeiJyugyoshasu2
        '
        appearance265.TextHAlignAsString = "Left"
        appearance265.TextVAlignAsString = "Middle"
        Me.lblHikazeiJyugyoshasu2.Appearance = appearance265
        Me.lblHikazeiJyugyoshasu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJyugyoshasu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJyugyoshasu2.JustifyFull = True
        Me.lblHikazeiJyugyoshasu2.Location = New System.Drawing.Point(411, 464)
        Me.lblHikazeiJyugyoshasu2.Name = "lblHikazeiJyugyoshasu2"
        Me.lblHikazeiJyugyoshasu2.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiJyugyoshasu2.TabIndex = 2342
        Me.lblHikazeiJyugyoshasu2.Text = "期末の従業者数"
        '
        'lblHikazeiJyugyoshasu1
        '
        appearance266.TextVAlignAsString = "Middle"
        Me.lblHikazeiJyugyoshasu1.Appearance = appearance266
        Me.lblHikazeiJyugyoshasu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiJyugyoshasu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiJyugyoshasu1.JustifyFull = True
        Me.lblHikazeiJyugyoshasu1.JustifyPaddingLeft = 1
        Me.lblHikazeiJyugyoshasu1.JustifyPaddingRight = 1
        Me.lblHikazeiJyugyoshasu1.Location = New System.Drawing.Point(411, 444)
        Me.lblHikazeiJyugyoshasu1.Name = "lblHikazeiJyugyoshasu1"
        Me.lblHikazeiJyugyoshasu1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiJyugyoshasu1.TabIndex = 2341
        Me.lblHikazeiJyugyoshasu1.Text = "国内における事務所又は事業所の"
        '
        'lblHikazeiShunyukazeiJyugyoshasu2
        '
        appearance267.TextVAlignAsString = "Middle"
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Appearance = appearance267
        Me.lblHikazeiShunyukazeiJyugyoshasu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShunyukazeiJyugyoshasu2.JustifyFull = True
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Location = New System.Drawing.Point(411, 341)
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Name = "lblHikazeiShunyukazeiJyugyoshasu2"
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShunyukazeiJyugyoshasu2.TabIndex = 2340
        Me.lblHikazeiShunyukazeiJyugyoshasu2.Text = "に係る期末の従業者数"
        '
        'lblHikazeiShotokukazeiJyugyoshasu2
        '
        appearance268.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Appearance = appearance268
        Me.lblHikazeiShotokukazeiJyugyoshasu2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJyugyoshasu2.JustifyFull = True
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Location = New System.Drawing.Point(411, 279)
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Name = "lblHikazeiShotokukazeiJyugyoshasu2"
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShotokukazeiJyugyoshasu2.TabIndex = 2340
        Me.lblHikazeiShotokukazeiJyugyoshasu2.Text = "係る期末の従業者数"
        '
        'lblHikazeiShunyukazeiJyugyoshasu1
        '
        appearance269.TextVAlignAsString = "Middle"
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Appearance = appearance269
        Me.lblHikazeiShunyukazeiJyugyoshasu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShunyukazeiJyugyoshasu1.JustifyFull = True
        Me.lblHikazeiShunyukazeiJyugyoshasu1.JustifyPaddingLeft = 1
        Me.lblHikazeiShunyukazeiJyugyoshasu1.JustifyPaddingRight = 1
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Location = New System.Drawing.Point(411, 321)
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Name = "lblHikazeiShunyukazeiJyugyoshasu1"
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShunyukazeiJyugyoshasu1.TabIndex = 2339
        Me.lblHikazeiShunyukazeiJyugyoshasu1.Text = "国内における収入金額等課税事業"
        '
        'lblHikazeiShotokukazeiJyugyoshasu1
        '
        appearance270.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Appearance = appearance270
        Me.lblHikazeiShotokukazeiJyugyoshasu1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJyugyoshasu1.JustifyFull = True
        Me.lblHikazeiShotokukazeiJyugyoshasu1.JustifyPaddingLeft = 1
        Me.lblHikazeiShotokukazeiJyugyoshasu1.JustifyPaddingRight = 1
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Location = New System.Drawing.Point(411, 259)
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Name = "lblHikazeiShotokukazeiJyugyoshasu1"
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShotokukazeiJyugyoshasu1.TabIndex = 2339
        Me.lblHikazeiShotokukazeiJyugyoshasu1.Text = "国内における所得等課税事業に"
        '
        'lblHikazeiKojogaku1
        '
        appearance271.TextHAlignAsString = "Left"
        appearance271.TextVAlignAsString = "Middle"
        Me.lblHikazeiKojogaku1.Appearance = appearance271
        Me.lblHikazeiKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiKojogaku1.JustifyFull = True
        Me.lblHikazeiKojogaku1.Location = New System.Drawing.Point(2, 437)
        Me.lblHikazeiKojogaku1.Name = "lblHikazeiKojogaku1"
        Me.lblHikazeiKojogaku1.Size = New System.Drawing.Size(76, 16)
        Me.lblHikazeiKojogaku1.TabIndex = 2319
        Me.lblHikazeiKojogaku1.Text = "控除対象額"
        '
        'lblHikazeiShunyukazeiJigyogaku2
        '
        appearance272.TextVAlignAsString = "Middle"
        Me.lblHikazeiShunyukazeiJigyogaku2.Appearance = appearance272
        Me.lblHikazeiShunyukazeiJigyogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJigyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShunyukazeiJigyogaku2.Location = New System.Drawing.Point(2, 341)
        Me.lblHikazeiShunyukazeiJigyogaku2.Name = "lblHikazeiShunyukazeiJigyogaku2"
        Me.lblHikazeiShunyukazeiJigyogaku2.Size = New System.Drawing.Size(146, 16)
        Me.lblHikazeiShunyukazeiJigyogaku2.TabIndex = 2318
        Me.lblHikazeiShunyukazeiJigyogaku2.Text = "係る額又は⑫×   ／"
        '
        'lblHikazeiShotokukazeiJigyogaku2
        '
        appearance273.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJigyogaku2.Appearance = appearance273
        Me.lblHikazeiShotokukazeiJigyogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJigyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJigyogaku2.Location = New System.Drawing.Point(2, 279)
        Me.lblHikazeiShotokukazeiJigyogaku2.Name = "lblHikazeiShotokukazeiJigyogaku2"
        Me.lblHikazeiShotokukazeiJigyogaku2.Size = New System.Drawing.Size(106, 16)
        Me.lblHikazeiShotokukazeiJigyogaku2.TabIndex = 2318
        Me.lblHikazeiShotokukazeiJigyogaku2.Text = "又は⑫×   ／  "
        '
        'lblHikazeiShunyukazeiJigyogaku1
        '
        appearance274.TextVAlignAsString = "Middle"
        Me.lblHikazeiShunyukazeiJigyogaku1.Appearance = appearance274
        Me.lblHikazeiShunyukazeiJigyogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShunyukazeiJigyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShunyukazeiJigyogaku1.JustifyFull = True
        Me.lblHikazeiShunyukazeiJigyogaku1.Location = New System.Drawing.Point(2, 321)
        Me.lblHikazeiShunyukazeiJigyogaku1.Name = "lblHikazeiShunyukazeiJigyogaku1"
        Me.lblHikazeiShunyukazeiJigyogaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShunyukazeiJigyogaku1.TabIndex = 2318
        Me.lblHikazeiShunyukazeiJigyogaku1.Text = "⑫のうち収入金額等課税事業に"
        '
        'lblHikazeiShotokukazeiJigyogaku1
        '
        appearance275.TextVAlignAsString = "Middle"
        Me.lblHikazeiShotokukazeiJigyogaku1.Appearance = appearance275
        Me.lblHikazeiShotokukazeiJigyogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikazeiShotokukazeiJigyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikazeiShotokukazeiJigyogaku1.JustifyFull = True
        Me.lblHikazeiShotokukazeiJigyogaku1.Location = New System.Drawing.Point(2, 259)
        Me.lblHikazeiShotokukazeiJigyogaku1.Name = "lblHikazeiShotokukazeiJigyogaku1"
        Me.lblHikazeiShotokukazeiJigyogaku1.Size = New System.Drawing.Size(246, 16)
        Me.lblHikazeiShotokukazeiJigyogaku1.TabIndex = 2318
        Me.lblHikazeiShotokukazeiJigyogaku1.Text = "⑫のうち所得等課税事業に係る額"
        '
        'lblRodoshaHakenKojogaku2
        '
        appearance276.TextHAlignAsString = "Right"
        appearance276.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenKojogaku2.Appearance = appearance276
        Me.lblRodoshaHakenKojogaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenKojogaku2.Location = New System.Drawing.Point(513, 125)
        Me.lblRodoshaHakenKojogaku2.Name = "lblRodoshaHakenKojogaku2"
        Me.lblRodoshaHakenKojogaku2.Size = New System.Drawing.Size(145, 16)
        Me.lblRodoshaHakenKojogaku2.TabIndex = 2316
        Me.lblRodoshaHakenKojogaku2.Text = "⑮×   ／(   ＋   )"
        '
        'lblRodoshaHakenKojogaku1
        '
        appearance277.TextHAlignAsString = "Left"
        appearance277.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenKojogaku1.Appearance = appearance277
        Me.lblRodoshaHakenKojogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenKojogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenKojogaku1.JustifyFull = True
        Me.lblRodoshaHakenKojogaku1.Location = New System.Drawing.Point(412, 105)
        Me.lblRodoshaHakenKojogaku1.Name = "lblRodoshaHakenKojogaku1"
        Me.lblRodoshaHakenKojogaku1.Size = New System.Drawing.Size(120, 16)
        Me.lblRodoshaHakenKojogaku1.TabIndex = 2312
        Me.lblRodoshaHakenKojogaku1.Text = "控除対象額"
        '
        'lblRodoshaHakenShogaku1
        '
        appearance278.TextHAlignAsString = "Right"
        appearance278.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenShogaku1.Appearance = appearance278
        Me.lblRodoshaHakenShogaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenShogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenShogaku1.JustifyFull = True
        Me.lblRodoshaHakenShogaku1.Location = New System.Drawing.Point(431, 53)
        Me.lblRodoshaHakenShogaku1.Name = "lblRodoshaHakenShogaku1"
        Me.lblRodoshaHakenShogaku1.Size = New System.Drawing.Size(226, 16)
        Me.lblRodoshaHakenShogaku1.TabIndex = 2308
        Me.lblRodoshaHakenShogaku1.Text = "と(    ×75％)のうち少ない金額"
        '
        'lblRodoshaHakenHakensakiShiharaiKingakuTotal2
        '
        appearance279.TextHAlignAsString = "Left"
        appearance279.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Appearance = appearance279
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.JustifyFull = True
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Location = New System.Drawing.Point(2, 187)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Name = "lblRodoshaHakenHakensakiShiharaiKingakuTotal2"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Size = New System.Drawing.Size(61, 16)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.TabIndex = 2305
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal2.Text = "の合計"
        '
        'lblRodoshaHakenHakensakiShiharaiKingakuTotal1
        '
        appearance280.TextHAlignAsString = "Left"
        appearance280.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Appearance = appearance280
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.JustifyFull = True
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Location = New System.Drawing.Point(2, 167)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Name = "lblRodoshaHakenHakensakiShiharaiKingakuTotal1"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Size = New System.Drawing.Size(246, 16)
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.TabIndex = 2304
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal1.Text = "派遣先から支払を受ける金額"
        '
        'lblRodoshaHakenHakensakiShiharaiKingakuTotal3
        '
        appearance281.TextHAlignAsString = "Right"
        appearance281.TextVAlignAsString = "Middle"
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3.Appearance = appearance281
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRodoshaHakenHakensakiShiharaiKingakuTotal3.Location = New System.Drawing.Point(138, 187)
    End Sub

End Class
