Imports Jalnorex.Pap05.Framework.UI.JalnorexControls
Imports Jalnorex.Pap05.Framework.UI.JalnorexCollections
Imports Jalnorex.Pap05.Framework.UI.JalnorexCommons
Imports Jalnorex.Pap05.Framework.UI.JalnorexFunctions
Imports Jalnorex.Pap05.Framework.UI.JalnorexCollectionAction
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Hts.Rules2025
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Framework.Data
Imports Common.Data.CommonDaoImpl
Imports Common.Libraries.CommonTypes
Imports Common.Libraries.CommonCodeUtils
Imports Common.Libraries.CommonFunctions
Imports Common.Libraries.JpBcCalendarUtils

Partial Public Class frmHtsB06x12
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance30 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance31 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance69 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance58 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance70 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance63 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance66 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance59 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.TabIndex = 3
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.TabStop = False
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtKojoRateSpecialShikenKenkyuhiGaku.Value = Nothing
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Appearance = Appearance6
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Location = New System.Drawing.Point(3, 205)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Name = "lblKojoRateSpecialShikenKenkyuhiGaku3"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.TabIndex = 2132
        Me.lblKojoRateSpecialShikenKenkyuhiGaku3.Text = "((3)と(15)のうち少ない金額)"
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Appearance = Appearance16
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.JustifyFull = True
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Location = New System.Drawing.Point(3, 186)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Name = "lblKojoRateSpecialShikenKenkyuhiGaku2"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.TabIndex = 2131
        Me.lblKojoRateSpecialShikenKenkyuhiGaku2.Text = "試験研究に係る特別試験研究費の額"
        Appearance30.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Appearance = Appearance30
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.JustifyFull = True
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Location = New System.Drawing.Point(3, 167)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Name = "lblKojoRateSpecialShikenKenkyuhiGaku1"
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Size = New System.Drawing.Size(255, 18)
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.TabIndex = 2130
        Me.lblKojoRateSpecialShikenKenkyuhiGaku1.Text = "同上のうち税額控除割合が30%である"
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Location = New System.Drawing.Point(293, 128)
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Name = "txtSashihikiSpecialShikenKenkyuhiGaku"
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.ReadOnly = True
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.TabIndex = 2
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.TabStop = False
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSashihikiSpecialShikenKenkyuhiGaku.Value = Nothing
        Appearance31.TextHAlignAsString = "Center"
        Appearance31.TextVAlignAsString = "Bottom"
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Appearance = Appearance31
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.JustifyFull = True
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Location = New System.Drawing.Point(3, 116)
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Name = "lblSashihikiSpecialShikenKenkyuhiGaku1"
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Size = New System.Drawing.Size(255, 20)
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.TabIndex = 2128
        Me.lblSashihikiSpecialShikenKenkyuhiGaku1.Text = "差引対象特別試験研究費の額"
        Appearance69.TextHAlignAsString = "Center"
        Appearance69.TextVAlignAsString = "Middle"
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Appearance = Appearance69
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Location = New System.Drawing.Point(3, 140)
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Name = "lblSashihikiSpecialShikenKenkyuhiGaku2"
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Size = New System.Drawing.Size(255, 20)
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.TabIndex = 2129
        Me.lblSashihikiSpecialShikenKenkyuhiGaku2.Text = "(1) - (2)"
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Location = New System.Drawing.Point(293, 73)
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Name = "txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku"
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.ReadOnly = True
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.TabIndex = 1
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.TabStop = False
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSpecialKojoTaishoSpecialShikenKenkyuhiGaku.Value = Nothing
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Appearance = Appearance7
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Location = New System.Drawing.Point(3, 85)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Name = "lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Size = New System.Drawing.Size(255, 20)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.TabIndex = 2127
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku2.Text = "(別表六(九)｢3｣)又は(別表六(十)｢3｣)"
        Appearance57.TextVAlignAsString = "Bottom"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Appearance = Appearance57
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.JustifyFull = True
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Location = New System.Drawing.Point(3, 61)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Name = "lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Size = New System.Drawing.Size(255, 20)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.TabIndex = 2123
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGaku1.Text = "控除対象済特別試験研究費の額"
        Me.JalnorexLine7.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine7.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine7.Location = New System.Drawing.Point(0, 280)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(426, 1)
        Me.JalnorexLine7.TabIndex = 2122
        Me.JalnorexLine7.TabStop = False
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 165)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(426, 1)
        Me.JalnorexLine16.TabIndex = 2114
        Me.JalnorexLine16.TabStop = False
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 55)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(426, 1)
        Me.JalnorexLine14.TabIndex = 2113
        Me.JalnorexLine14.TabStop = False
        Me.JalnorexLine13.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine13.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine13.Location = New System.Drawing.Point(0, 110)
        Me.JalnorexLine13.Name = "JalnorexLine13"
        Me.JalnorexLine13.Size = New System.Drawing.Size(426, 1)
        Me.JalnorexLine13.TabIndex = 2111
        Me.JalnorexLine13.TabStop = False
        Me.txtSpecialKenkyuGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKenkyuGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtSpecialKenkyuGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialKenkyuGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialKenkyuGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialKenkyuGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKenkyuGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialKenkyuGaku.Location = New System.Drawing.Point(293, 18)
        Me.txtSpecialKenkyuGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKenkyuGaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKenkyuGaku.Name = "txtSpecialKenkyuGaku"
        Me.txtSpecialKenkyuGaku.ReadOnly = True
        Me.txtSpecialKenkyuGaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtSpecialKenkyuGaku.Size = New System.Drawing.Size(123, 20)
        Me.txtSpecialKenkyuGaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKenkyuGaku.TabIndex = 0
        Me.txtSpecialKenkyuGaku.TabStop = False
        Me.txtSpecialKenkyuGaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSpecialKenkyuGaku.Value = Nothing
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Bottom"
        Me.lblSpecialKenkyuGaku1.Appearance = Appearance56
        Me.lblSpecialKenkyuGaku1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKenkyuGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKenkyuGaku1.JustifyFull = True
        Me.lblSpecialKenkyuGaku1.Location = New System.Drawing.Point(3, 6)
        Me.lblSpecialKenkyuGaku1.Name = "lblSpecialKenkyuGaku1"
        Me.lblSpecialKenkyuGaku1.Size = New System.Drawing.Size(255, 20)
        Me.lblSpecialKenkyuGaku1.TabIndex = 2110
        Me.lblSpecialKenkyuGaku1.Text = "特別試験研究費の額"
        Appearance58.TextHAlignAsString = "Center"
        Appearance58.TextVAlignAsString = "Middle"
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Appearance = Appearance58
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Location = New System.Drawing.Point(263, 168)
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Name = "lblKojoRateSpecialShikenKenkyuhiGakuNo"
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Size = New System.Drawing.Size(21, 52)
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.TabIndex = 2116
        Me.lblKojoRateSpecialShikenKenkyuhiGakuNo.Text = "4"
        Appearance70.TextHAlignAsString = "Center"
        Appearance70.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGaku2.Appearance = Appearance70
        Me.lblSpecialKenkyuGaku2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKenkyuGaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKenkyuGaku2.Location = New System.Drawing.Point(3, 30)
        Me.lblSpecialKenkyuGaku2.Name = "lblSpecialKenkyuGaku2"
        Me.lblSpecialKenkyuGaku2.Size = New System.Drawing.Size(255, 20)
        Me.lblSpecialKenkyuGaku2.TabIndex = 2109
        Me.lblSpecialKenkyuGaku2.Text = "(14の計)"
        Appearance63.TextHAlignAsString = "Center"
        Appearance63.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuNo.Appearance = Appearance63
        Me.lblSpecialKenkyuGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKenkyuGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKenkyuGakuNo.Location = New System.Drawing.Point(263, 3)
        Me.lblSpecialKenkyuGakuNo.Name = "lblSpecialKenkyuGakuNo"
        Me.lblSpecialKenkyuGakuNo.Size = New System.Drawing.Size(21, 50)
        Me.lblSpecialKenkyuGakuNo.TabIndex = 2108
        Me.lblSpecialKenkyuGakuNo.Text = "1"
        Appearance66.TextHAlignAsString = "Center"
        Appearance66.TextVAlignAsString = "Middle"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Appearance = Appearance66
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Location = New System.Drawing.Point(263, 58)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Name = "lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo"
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Size = New System.Drawing.Size(21, 50)
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.TabIndex = 2107
        Me.lblSpecialKojoTaishoSpecialShikenKenkyuhiGakuNo.Text = "2"
        Appearance59.TextHAlignAsString = "Center"
        Appearance59.TextVAlignAsString = "Middle"
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Appearance = Appearance59
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Location = New System.Drawing.Point(263, 113)
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Name = "lblSashihikiSpecialShikenKenkyuhiGakuNo"
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Size = New System.Drawing.Size(21, 50)
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.TabIndex = 2112
        Me.lblSashihikiSpecialShikenKenkyuhiGakuNo.Text = "3"
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGaku5.Appearance = Appearance1
        Me.lblSpecialKenkyuGakuGendoGaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.75!)
        Me.lblSpecialKenkyuGakuGendoGaku5.Location = New System.Drawing.Point(115, 315)
        Me.lblSpecialKenkyuGakuGendoGaku5.Name = "lblSpecialKenkyuGakuGendoGaku5"
        Me.lblSpecialKenkyuGakuGendoGaku5.Size = New System.Drawing.Size(122, 20)
        Me.lblSpecialKenkyuGakuGendoGaku5.TabIndex = 2138
        Me.lblSpecialKenkyuGakuGendoGaku5.Text = "＋((3)－(4)－(5))×"
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine28.Location = New System.Drawing.Point(0, 469)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine28.TabIndex = 37
        Me.JalnorexLine28.TabStop = False
        Me.JalnorexLine12.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine12.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Left
        Me.JalnorexLine12.LineWidth = 2
        Me.JalnorexLine12.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine12.Name = "JalnorexLine12"
        Me.JalnorexLine12.Size = New System.Drawing.Size(2, 1300)
        Me.JalnorexLine12.TabIndex = 0
        Me.JalnorexLine12.TabStop = False
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblYen1.Appearance = Appearance2
        Me.lblYen1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen1.Location = New System.Drawing.Point(408, 4)
        Me.lblYen1.Name = "lblYen1"
        Me.lblYen1.Size = New System.Drawing.Size(12, 12)
        Me.lblYen1.TabIndex = 0
        Me.lblYen1.Text = "円"
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblSpecialKenkyuGakuGendoGakuNo.Appearance = Appearance3
        Me.lblSpecialKenkyuGakuGendoGakuNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblSpecialKenkyuGakuGendoGakuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKenkyuGakuGendoGakuNo.Location = New System.Drawing.Point(263, 283)
        Me.lblSpecialKenkyuGakuGendoGakuNo.Name = "lblSpecialKenkyuGakuGendoGakuNo"
        Me.lblSpecialKenkyuGakuGendoGakuNo.Size = New System.Drawing.Size(21, 65)
        Me.lblSpecialKenkyuGakuGendoGakuNo.TabIndex = 2115
        Me.lblSpecialKenkyuGakuGendoGakuNo.Text = "6"
        Me.pnlRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.pnlRight.Controls.Add(Me.txtTokiHojinzeigaku)
        Me.pnlRight.Controls.Add(Me.JalnorexLine18)
        Me.pnlRight.Controls.Add(Me.txtHojinZeiGakuSpecialKojoGaku)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku1)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigaku2)
        Me.pnlRight.Controls.Add(Me.txtSpecialHojinzeiChokaKoseiGaku)
        Me.pnlRight.Controls.Add(Me.txtSpecialTokiKojoKanoGaku)
        Me.pnlRight.Controls.Add(Me.lblHojinZeiGakuSpecialKojoGaku1)
        Me.pnlRight.Controls.Add(Me.lblHojinZeiGakuSpecialKojoGaku2)
        Me.pnlRight.Controls.Add(Me.lblSpecialHojinzeiChokaKoseiGaku1)
        Me.pnlRight.Controls.Add(Me.lblSpecialHojinzeiChokaKoseiGaku2)
        Me.pnlRight.Controls.Add(Me.lblpecialTokiKojoKanoGaku1)
        Me.pnlRight.Controls.Add(Me.lblpecialTokiKojoKanoGaku2)
        Me.pnlRight.Controls.Add(Me.txtSpecialTokiZeigakuKijunGaku)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiZeigakuKijunGaku3)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiZeigakuKijunGaku1)
        Me.pnlRight.Controls.Add(Me.JalnorexLine22)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiZeigakuKijunGaku4)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiZeigakuKijunGaku2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine19)
        Me.pnlRight.Controls.Add(Me.JalnorexLine17)
        Me.pnlRight.Controls.Add(Me.JalnorexLine11)
        Me.pnlRight.Controls.Add(Me.JalnorexLine10)
        Me.pnlRight.Controls.Add(Me.lblYen2)
        Me.pnlRight.Controls.Add(Me.JalnorexLine29)
        Me.pnlRight.Controls.Add(Me.JalnorexLine26)
        Me.pnlRight.Controls.Add(Me.JalnorexLine27)
        Me.pnlRight.Controls.Add(Me.lblHojinZeiGakuSpecialKojoGakuNo)
        Me.pnlRight.Controls.Add(Me.lblSpecialHojinzeiChokaKoseiGakuNo)
        Me.pnlRight.Controls.Add(Me.JalnorexLine34)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiKojoKanoGakuNo)
        Me.pnlRight.Controls.Add(Me.lblSpecialTokiZeigakuKijunGakuNo)
        Me.pnlRight.Controls.Add(Me.lblTokiHojinzeigakuNo)
        Me.pnlRight.Location = New System.Drawing.Point(426, 66)
        Me.pnlRight.Name = "pnlRight"
        Me.pnlRight.Size = New System.Drawing.Size(410, 350)
        Me.pnlRight.TabIndex = 2
        Me.txtTokiHojinzeigaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtTokiHojinzeigaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiHojinzeigaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtTokiHojinzeigaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiHojinzeigaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinzeigaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiHojinzeigaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtTokiHojinzeigaku.Location = New System.Drawing.Point(278, 23)
        Me.txtTokiHojinzeigaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiHojinzeigaku.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiHojinzeigaku.Name = "txtTokiHojinzeigaku"
        Me.txtTokiHojinzeigaku.ReadOnly = True
        Me.txtTokiHojinzeigaku.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New System.String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtTokiHojinzeigaku.Size = New System.Drawing.Size(123, 20)
        Me.txtTokiHojinzeigaku.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiHojinzeigaku.TabIndex = 0
        Me.txtTokiHojinzeigaku.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtTokiHojinzeigaku.Value = Nothing
        Me.JalnorexLine18.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Bottom
        Me.JalnorexLine18.Location = New System.Drawing.Point(0, 280)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(418, 1)
        Me.JalnorexLine18.TabIndex = 27
        Me.JalnorexLine18.TabStop = False
        Me.txtHojinZeiGakuSpecialKojoGaku.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiGakuSpecialKojoGaku.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinZeiGakuSpecialKojoGaku.ClearAction = GrapeCity.Win.Input.ClearAction.ClearText
        Me.txtHojinZeiGakuSpecialKojoGaku.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHojinZeiGakuSpecialKojoGaku.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHojinZeiGakuSpecialKojoGaku.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHojinZeiGakuSpecialKojoGaku.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZeiGakuSpecialKojoGaku.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinZeiGakuSpecialKojoGaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinZeiGakuSpecialKojoGaku.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtHojinZeiGakuSpecialKojoGaku.Location = New System.Drawing.Point(278, 303)
        Me.txtHojinZeiGakuSpecialKojoGaku.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    End Sub

End Class
