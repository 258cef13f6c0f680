Imports Jalnorex.Pap05.Hts.UI2025
Imports GrapeCity.Win.Input
Imports GrapeCity.Win.BaseGrid
Imports GrapeCity.Win.MultiRow
Imports Infragistics.Win

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.Library.Attribute


Namespace Global.Jalnorex.Pap05.Hts.UI2025
Partial Public Class frmHtsB06x09
    Inherits frmHtsTreePageBase

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim Appearance35 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance36 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance37 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance38 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance39 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance40 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance41 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance42 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance43 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance44 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance45 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance46 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance47 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance48 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance49 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance50 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance51 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance52 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance53 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance54 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance55 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance56 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance57 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()

        '
        'linJalnorexLine42
        '
        Me.linJalnorexLine42.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine42.Location = New System.Drawing.Point(154, 757)
        Me.linJalnorexLine42.Name = "linJalnorexLine42"
        Me.linJalnorexLine42.Size = New System.Drawing.Size(23, 1)
        Me.linJalnorexLine42.TabIndex = 2300
        Me.linJalnorexLine42.TabStop = False
        '
        'linJalnorexLine44
        '
        Me.linJalnorexLine44.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine44.Location = New System.Drawing.Point(126, 837)
        Me.linJalnorexLine44.Name = "linJalnorexLine44"
        Me.linJalnorexLine44.Size = New System.Drawing.Size(32, 1)
        Me.linJalnorexLine44.TabIndex = 2312
        Me.linJalnorexLine44.TabStop = False
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine14.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine14.Location = New System.Drawing.Point(0, 637)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(419, 1)
        Me.JalnorexLine14.TabIndex = 2289
        Me.JalnorexLine14.TabStop = False
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine16.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 496)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(419, 1)
        Me.JalnorexLine16.TabIndex = 0
        Me.JalnorexLine16.TabStop = False
        '
        'lblZeigakuKojoWariai2x1
        '
        Appearance35.TextHAlignAsString = "Center"
        Appearance35.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoWariai2x1.Appearance = Appearance35
        Me.lblZeigakuKojoWariai2x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoWariai2x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoWariai2x1.Location = New System.Drawing.Point(1, 496)
        Me.lblZeigakuKojoWariai2x1.Name = "lblZeigakuKojoWariai2x1"
        Me.lblZeigakuKojoWariai2x1.Size = New System.Drawing.Size(16, 144)
        Me.lblZeigakuKojoWariai2x1.TabIndex = 0
        Me.lblZeigakuKojoWariai2x1.Text = "令和８年３月31日以前に"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine28.Location = New System.Drawing.Point(44, 785)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine28.TabIndex = 2327
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine25.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine25.Location = New System.Drawing.Point(44, 684)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine25.TabIndex = 2326
        Me.JalnorexLine25.TabStop = False
        '
        'lblZeigakuKojoRate6
        '
        Appearance36.TextHAlignAsString = "Center"
        Appearance36.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate6.Appearance = Appearance36
        Me.lblZeigakuKojoRate6.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate6.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate6.Location = New System.Drawing.Point(59, 1075)
        Me.lblZeigakuKojoRate6.Name = "lblZeigakuKojoRate6"
        Me.lblZeigakuKojoRate6.Size = New System.Drawing.Size(176, 14)
        Me.lblZeigakuKojoRate6.TabIndex = 2325
        Me.lblZeigakuKojoRate6.Text = "0.14)"
        '
        'linJalnorexLine17
        '
        Me.linJalnorexLine17.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine17.Location = New System.Drawing.Point(134, 614)
        Me.linJalnorexLine17.Name = "linJalnorexLine17"
        Me.linJalnorexLine17.Size = New System.Drawing.Size(24, 1)
        Me.linJalnorexLine17.TabIndex = 2168
        Me.linJalnorexLine17.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine27.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine27.Location = New System.Drawing.Point(44, 987)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine27.TabIndex = 2294
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine23.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine23.Location = New System.Drawing.Point(44, 886)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine23.TabIndex = 2293
        Me.JalnorexLine23.TabStop = False
        '
        'lblZeigakuKojoSetsuRitsuJigyouNendo2
        '
        Appearance37.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Appearance = Appearance37
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.JustifyFull = True
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Location = New System.Drawing.Point(67, 659)
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Name = "lblZeigakuKojoSetsuRitsuJigyouNendo2"
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Size = New System.Drawing.Size(162, 20)
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.TabIndex = 2290
        Me.lblZeigakuKojoSetsuRitsuJigyouNendo2.Text = "又は(5)＝0の場合"
        '
        'txtZeigakuKojoRateOver10Per
        '
        Me.txtZeigakuKojoRateOver10Per.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateOver10Per.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRateOver10Per.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZeigakuKojoRateOver10Per.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZeigakuKojoRateOver10Per.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZeigakuKojoRateOver10Per.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZeigakuKojoRateOver10Per.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateOver10Per.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateOver10Per.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZeigakuKojoRateOver10Per.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZeigakuKojoRateOver10Per.Location = New System.Drawing.Point(317, 927)
        Me.txtZeigakuKojoRateOver10Per.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZeigakuKojoRateOver10Per.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZeigakuKojoRateOver10Per.Name = "txtZeigakuKojoRateOver10Per"
        Me.txtZeigakuKojoRateOver10Per.ReadOnly = True
        Me.txtZeigakuKojoRateOver10Per.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZeigakuKojoRateOver10Per.Size = New System.Drawing.Size(60, 20)
        Me.txtZeigakuKojoRateOver10Per.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZeigakuKojoRateOver10Per.TabIndex = 9
        Me.txtZeigakuKojoRateOver10Per.TabStop = False
        Me.txtZeigakuKojoRateOver10Per.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZeigakuKojoRateOver10Per.Value = Nothing
        '
        'lblYen2
        '
        Appearance38.TextHAlignAsString = "Center"
        Appearance38.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance38
        Me.lblYen2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(400, 500)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(12, 12)
        Me.lblYen2.TabIndex = 7
        Me.lblYen2.Text = "円"
        '
        'JalnorexLine1
        '
        Me.JalnorexLine1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine1.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine1.Location = New System.Drawing.Point(2, 0)
        Me.JalnorexLine1.Name = "JalnorexLine1"
        Me.JalnorexLine1.Size = New System.Drawing.Size(834, 1)
        Me.JalnorexLine1.TabIndex = 2288
        Me.JalnorexLine1.TabStop = False
        '
        'JalnorexLine47
        '
        Me.JalnorexLine47.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine47.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine47.Location = New System.Drawing.Point(44, 355)
        Me.JalnorexLine47.Name = "JalnorexLine47"
        Me.JalnorexLine47.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine47.TabIndex = 0
        Me.JalnorexLine47.TabStop = False
        '
        'JalnorexLine5
        '
        Me.JalnorexLine5.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine5.LineType = JalnorexLine.LineTypes.Virtical
        Me.JalnorexLine5.Location = New System.Drawing.Point(44, 72)
        Me.JalnorexLine5.Name = "JalnorexLine5"
        Me.JalnorexLine5.Size = New System.Drawing.Size(1, 1020)
        Me.JalnorexLine5.TabIndex = 2197
        Me.JalnorexLine5.TabStop = False
        '
        'JalnorexLine46
        '
        Me.JalnorexLine46.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine46.LineType = JalnorexLine.LineTypes.Horizental
        Me.JalnorexLine46.Location = New System.Drawing.Point(44, 425)
        Me.JalnorexLine46.Name = "JalnorexLine46"
        Me.JalnorexLine46.Size = New System.Drawing.Size(374, 1)
        Me.JalnorexLine46.TabIndex = 0
        Me.JalnorexLine46.TabStop = False
        '
        'lblZeigakuKojoRate5
        '
        Appearance39.TextHAlignAsString = "Center"
        Appearance39.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate5.Appearance = Appearance39
        Me.lblZeigakuKojoRate5.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate5.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate5.JustifyFull = True
        Me.lblZeigakuKojoRate5.Location = New System.Drawing.Point(58, 1060)
        Me.lblZeigakuKojoRate5.Name = "lblZeigakuKojoRate5"
        Me.lblZeigakuKojoRate5.Size = New System.Drawing.Size(182, 18)
        Me.lblZeigakuKojoRate5.TabIndex = 2324
        Me.lblZeigakuKojoRate5.Text = "(0.1又は0.14を超える場合は0.1又は"
        '
        'txtZogenShikenKenkyuhiRate
        '
        Me.txtZogenShikenKenkyuhiRate.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRate.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZogenShikenKenkyuhiRate.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtZogenShikenKenkyuhiRate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZogenShikenKenkyuhiRate.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZogenShikenKenkyuhiRate.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZogenShikenKenkyuhiRate.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRate.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZogenShikenKenkyuhiRate.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
        Me.txtZogenShikenKenkyuhiRate.Location = New System.Drawing.Point(317, 451)
        Me.txtZogenShikenKenkyuhiRate.MaxValue = New Decimal(New Integer() {9999, 0, 0, 196608})
        Me.txtZogenShikenKenkyuhiRate.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
        Me.txtZogenShikenKenkyuhiRate.Name = "txtZogenShikenKenkyuhiRate"
        Me.txtZogenShikenKenkyuhiRate.ReadOnly = True
        Me.txtZogenShikenKenkyuhiRate.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtZogenShikenKenkyuhiRate.Size = New System.Drawing.Size(60, 20)
        Me.txtZogenShikenKenkyuhiRate.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtZogenShikenKenkyuhiRate.TabIndex = 6
        Me.txtZogenShikenKenkyuhiRate.TabStop = False
        Me.txtZogenShikenKenkyuhiRate.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtZogenShikenKenkyuhiRate.Value = Nothing
        '
        'lblZeigakuKojoRate4
        '
        Appearance40.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate4.Appearance = Appearance40
        Me.lblZeigakuKojoRate4.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate4.JustifyFull = True
        Me.lblZeigakuKojoRate4.Location = New System.Drawing.Point(71, 1044)
        Me.lblZeigakuKojoRate4.Name = "lblZeigakuKojoRate4"
        Me.lblZeigakuKojoRate4.Size = New System.Drawing.Size(152, 20)
        Me.lblZeigakuKojoRate4.TabIndex = 2323
        Me.lblZeigakuKojoRate4.Text = "(小数点以下3位未満切捨て)"
        '
        'lblZogenShikenKenkyuhiRateOver3x8
        '
        Appearance41.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x8.Appearance = Appearance41
        Me.lblZogenShikenKenkyuhiRateOver3x8.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver3x8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x8.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver3x8.Location = New System.Drawing.Point(75, 857)
        Me.lblZogenShikenKenkyuhiRateOver3x8.Name = "lblZogenShikenKenkyuhiRateOver3x8"
        Me.lblZogenShikenKenkyuhiRateOver3x8.Size = New System.Drawing.Size(152, 20)
        Me.lblZogenShikenKenkyuhiRateOver3x8.TabIndex = 2319
        Me.lblZogenShikenKenkyuhiRateOver3x8.Text = "(0.01未満の場合は0.01)"
        '
        'lblZeigakuKojoRate3
        '
        Appearance42.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate3.Appearance = Appearance42
        Me.lblZeigakuKojoRate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate3.JustifyFull = True
        Me.lblZeigakuKojoRate3.Location = New System.Drawing.Point(58, 1030)
        Me.lblZeigakuKojoRate3.Name = "lblZeigakuKojoRate3"
        Me.lblZeigakuKojoRate3.Size = New System.Drawing.Size(128, 13)
        Me.lblZeigakuKojoRate3.TabIndex = 2322
        Me.lblZeigakuKojoRate3.Text = "(11)又は(12))×(13)"
        '
        'lblZeigakuKojoRate2
        '
        Appearance43.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate2.Appearance = Appearance43
        Me.lblZeigakuKojoRate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate2.JustifyFull = True
        Me.lblZeigakuKojoRate2.Location = New System.Drawing.Point(58, 1016)
        Me.lblZeigakuKojoRate2.Name = "lblZeigakuKojoRate2"
        Me.lblZeigakuKojoRate2.Size = New System.Drawing.Size(182, 16)
        Me.lblZeigakuKojoRate2.TabIndex = 2321
        Me.lblZeigakuKojoRate2.Text = "((10)、(11)又は(12))＋((10)、"
        '
        'txtHikakuShikenKenkyuhi
        '
        Me.txtHikakuShikenKenkyuhi.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuShikenKenkyuhi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHikakuShikenKenkyuhi.ClearAction = GrapeCity.Win.Input.ClearAction.ClearValue
        Me.txtHikakuShikenKenkyuhi.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtHikakuShikenKenkyuhi.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHikakuShikenKenkyuhi.DisabledForeColor = System.Drawing.Color.Black
        Me.txtHikakuShikenKenkyuhi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuShikenKenkyuhi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuShikenKenkyuhi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHikakuShikenKenkyuhi.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtHikakuShikenKenkyuhi.Location = New System.Drawing.Point(282, 310)
        Me.txtHikakuShikenKenkyuhi.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHikakuShikenKenkyuhi.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHikakuShikenKenkyuhi.Name = "txtHikakuShikenKenkyuhi"
        Me.txtHikakuShikenKenkyuhi.ReadOnly = True
        Me.txtHikakuShikenKenkyuhi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.DoCalculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHikakuShikenKenkyuhi.Size = New System.Drawing.Size(130, 20)
        Me.txtHikakuShikenKenkyuhi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Inside, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtHikakuShikenKenkyuhi.TabIndex = 4
        Me.txtHikakuShikenKenkyuhi.TabStop = False
        Me.txtHikakuShikenKenkyuhi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtHikakuShikenKenkyuhi.Value = Nothing
        '
        'lblZogenShikenKenkyuhiRateOver3x2
        '
        Appearance44.TextHAlignAsString = "Center"
        Appearance44.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x2.Appearance = Appearance44
        Me.lblZogenShikenKenkyuhiRateOver3x2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x2.Location = New System.Drawing.Point(59, 821)
        Me.lblZogenShikenKenkyuhiRateOver3x2.Name = "lblZogenShikenKenkyuhiRateOver3x2"
        Me.lblZogenShikenKenkyuhiRateOver3x2.Size = New System.Drawing.Size(50, 14)
        Me.lblZogenShikenKenkyuhiRateOver3x2.TabIndex = 2315
        Me.lblZogenShikenKenkyuhiRateOver3x2.Text = "11.5"
        '
        'lblZeigakuKojoRate1
        '
        Appearance45.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRate1.Appearance = Appearance45
        Me.lblZeigakuKojoRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZeigakuKojoRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRate1.JustifyFull = True
        Me.lblZeigakuKojoRate1.Location = New System.Drawing.Point(58, 995)
        Me.lblZeigakuKojoRate1.Name = "lblZeigakuKojoRate1"
        Me.lblZeigakuKojoRate1.Size = New System.Drawing.Size(182, 20)
        Me.lblZeigakuKojoRate1.TabIndex = 2320
        Me.lblZeigakuKojoRate1.Text = "税額控除割合"
        '
        'linJalnorexLine23
        '
        Me.linJalnorexLine23.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine23.Location = New System.Drawing.Point(135, 470)
        Me.linJalnorexLine23.Name = "linJalnorexLine23"
        Me.linJalnorexLine23.Size = New System.Drawing.Size(24, 1)
        Me.linJalnorexLine23.TabIndex = 2190
        Me.linJalnorexLine23.TabStop = False
        '
        'linJalnorexLine43
        '
        Me.linJalnorexLine43.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine43.Location = New System.Drawing.Point(66, 837)
        Me.linJalnorexLine43.Name = "linJalnorexLine43"
        Me.linJalnorexLine43.Size = New System.Drawing.Size(35, 1)
        Me.linJalnorexLine43.TabIndex = 2317
        Me.linJalnorexLine43.TabStop = False
        '
        'lblZogenShikenKenkyuhiRateOver3x3
        '
        Appearance46.TextHAlignAsString = "Center"
        Appearance46.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x3.Appearance = Appearance46
        Me.lblZogenShikenKenkyuhiRateOver3x3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x3.Location = New System.Drawing.Point(67, 841)
        Me.lblZogenShikenKenkyuhiRateOver3x3.Name = "lblZogenShikenKenkyuhiRateOver3x3"
        Me.lblZogenShikenKenkyuhiRateOver3x3.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver3x3.TabIndex = 2316
        Me.lblZogenShikenKenkyuhiRateOver3x3.Text = "100"
        '
        'lblZeigakuKojoRateOver10Per2
        '
        Appearance47.TextHAlignAsString = "Center"
        Appearance47.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver10Per2.Appearance = Appearance47
        Me.lblZeigakuKojoRateOver10Per2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per2.Location = New System.Drawing.Point(83, 928)
        Me.lblZeigakuKojoRateOver10Per2.Name = "lblZeigakuKojoRateOver10Per2"
        Me.lblZeigakuKojoRateOver10Per2.Size = New System.Drawing.Size(46, 20)
        Me.lblZeigakuKojoRateOver10Per2.TabIndex = 2275
        Me.lblZeigakuKojoRateOver10Per2.Text = "((9)－"
        '
        'lblZogenShikenKenkyuhiRateOver3x4
        '
        Appearance48.TextHAlignAsString = "Center"
        Appearance48.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x4.Appearance = Appearance48
        Me.lblZogenShikenKenkyuhiRateOver3x4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x4.Location = New System.Drawing.Point(100, 828)
        Me.lblZogenShikenKenkyuhiRateOver3x4.Name = "lblZogenShikenKenkyuhiRateOver3x4"
        Me.lblZogenShikenKenkyuhiRateOver3x4.Size = New System.Drawing.Size(28, 20)
        Me.lblZogenShikenKenkyuhiRateOver3x4.TabIndex = 2314
        Me.lblZogenShikenKenkyuhiRateOver3x4.Text = "－("
        '
        'lblZogenShikenKenkyuhiRateOver3x7
        '
        Appearance49.TextHAlignAsString = "Center"
        Appearance49.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x7.Appearance = Appearance49
        Me.lblZogenShikenKenkyuhiRateOver3x7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x7.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver3x7.Location = New System.Drawing.Point(159, 828)
        Me.lblZogenShikenKenkyuhiRateOver3x7.Name = "lblZogenShikenKenkyuhiRateOver3x7"
        Me.lblZogenShikenKenkyuhiRateOver3x7.Size = New System.Drawing.Size(79, 20)
        Me.lblZogenShikenKenkyuhiRateOver3x7.TabIndex = 2313
        Me.lblZogenShikenKenkyuhiRateOver3x7.Text = "－(7))×0.25"
        '
        'lblZogenShikenKenkyuhiRateOver3x5
        '
        Appearance50.TextHAlignAsString = "Center"
        Appearance50.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x5.Appearance = Appearance50
        Me.lblZogenShikenKenkyuhiRateOver3x5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x5.Location = New System.Drawing.Point(125, 821)
        Me.lblZogenShikenKenkyuhiRateOver3x5.Name = "lblZogenShikenKenkyuhiRateOver3x5"
        Me.lblZogenShikenKenkyuhiRateOver3x5.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver3x5.TabIndex = 2310
        Me.lblZogenShikenKenkyuhiRateOver3x5.Text = "12"
        '
        'lblZogenShikenKenkyuhiRate1
        '
        Appearance51.TextHAlignAsString = "Center"
        Appearance51.TextVAlignAsString = "Bottom"
        Me.lblZogenShikenKenkyuhiRate1.Appearance = Appearance51
        Me.lblZogenShikenKenkyuhiRate1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRate1.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRate1.Location = New System.Drawing.Point(64, 427)
        Me.lblZogenShikenKenkyuhiRate1.Name = "lblZogenShikenKenkyuhiRate1"
        Me.lblZogenShikenKenkyuhiRate1.Size = New System.Drawing.Size(168, 25)
        Me.lblZogenShikenKenkyuhiRate1.TabIndex = 2187
        Me.lblZogenShikenKenkyuhiRate1.Text = "増減試験研究費割合"
        '
        'lblZogenShikenKenkyuhi1
        '
        Appearance52.TextHAlignAsString = "Center"
        Appearance52.TextVAlignAsString = "Bottom"
        Me.lblZogenShikenKenkyuhi1.Appearance = Appearance52
        Me.lblZogenShikenKenkyuhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhi1.JustifyFull = True
        Me.lblZogenShikenKenkyuhi1.Location = New System.Drawing.Point(64, 363)
        Me.lblZogenShikenKenkyuhi1.Name = "lblZogenShikenKenkyuhi1"
        Me.lblZogenShikenKenkyuhi1.Size = New System.Drawing.Size(168, 25)
        Me.lblZogenShikenKenkyuhi1.TabIndex = 2185
        Me.lblZogenShikenKenkyuhi1.Text = "増減試験研究費の額"
        '
        'lblZogenShikenKenkyuhiRateOver3x6
        '
        Appearance53.TextHAlignAsString = "Center"
        Appearance53.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x6.Appearance = Appearance53
        Me.lblZogenShikenKenkyuhiRateOver3x6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x6.Location = New System.Drawing.Point(126, 841)
        Me.lblZogenShikenKenkyuhiRateOver3x6.Name = "lblZogenShikenKenkyuhiRateOver3x6"
        Me.lblZogenShikenKenkyuhiRateOver3x6.Size = New System.Drawing.Size(35, 14)
        Me.lblZogenShikenKenkyuhiRateOver3x6.TabIndex = 2311
        Me.lblZogenShikenKenkyuhiRateOver3x6.Text = "100"
        '
        'lblZogenShikenKenkyuhiRateOver3x1
        '
        Appearance54.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhiRateOver3x1.Appearance = Appearance54
        Me.lblZogenShikenKenkyuhiRateOver3x1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhiRateOver3x1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhiRateOver3x1.JustifyFull = True
        Me.lblZogenShikenKenkyuhiRateOver3x1.Location = New System.Drawing.Point(58, 797)
        Me.lblZogenShikenKenkyuhiRateOver3x1.Name = "lblZogenShikenKenkyuhiRateOver3x1"
        Me.lblZogenShikenKenkyuhiRateOver3x1.Size = New System.Drawing.Size(182, 20)
        Me.lblZogenShikenKenkyuhiRateOver3x1.TabIndex = 2309
        Me.lblZogenShikenKenkyuhiRateOver3x1.Text = "(10)及び(11)以外の場合"
        '
        'lblZogenShikenKenkyuhi2
        '
        Appearance55.TextHAlignAsString = "Center"
        Appearance55.TextVAlignAsString = "Middle"
        Me.lblZogenShikenKenkyuhi2.Appearance = Appearance55
        Me.lblZogenShikenKenkyuhi2.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblZogenShikenKenkyuhi2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZogenShikenKenkyuhi2.Location = New System.Drawing.Point(64, 391)
        Me.lblZogenShikenKenkyuhi2.Name = "lblZogenShikenKenkyuhi2"
        Me.lblZogenShikenKenkyuhi2.Size = New System.Drawing.Size(168, 20)
        Me.lblZogenShikenKenkyuhi2.TabIndex = 2186
        Me.lblZogenShikenKenkyuhi2.Text = "(1)－(5)"
        '
        'lblHikakuShikenKenkyuhi1
        '
        Appearance56.TextHAlignAsString = "Center"
        Appearance56.TextVAlignAsString = "Bottom"
        Me.lblHikakuShikenKenkyuhi1.Appearance = Appearance56
        Me.lblHikakuShikenKenkyuhi1.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblHikakuShikenKenkyuhi1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHikakuShikenKenkyuhi1.JustifyFull = True
        Me.lblHikakuShikenKenkyuhi1.Location = New System.Drawing.Point(64, 295)
        Me.lblHikakuShikenKenkyuhi1.Name = "lblHikakuShikenKenkyuhi1"
        Me.lblHikakuShikenKenkyuhi1.Size = New System.Drawing.Size(168, 25)
        Me.lblHikakuShikenKenkyuhi1.TabIndex = 2183
        Me.lblHikakuShikenKenkyuhi1.Text = "比較試験研究費の額"
        '
        'lblZeigakuKojoRateOver10Per5
        '
        Appearance57.TextHAlignAsString = "Center"
        Appearance57.TextVAlignAsString = "Middle"
        Me.lblZeigakuKojoRateOver10Per5.Appearance = Appearance57
        Me.lblZeigakuKojoRateOver10Per5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZeigakuKojoRateOver10Per5.JustifyFull = True
        Me.lblZeigakuKojoRateOver10Per5.Location = New System.Drawing.Point(167, 929)
        Me.lblZeigakuKojoRateOver10Per5.Name = "lblZeigakuKojoRateOver10Per5"
        Me.lblZeigakuKojoRateOver10Per5.Size = New System.Drawing.Size(45, 20)
        Me.lblZeigakuKojoRateOver10Per5.TabIndex = 2270
        Me.lblZeigakuKojoRateOver10Per5.Text = ")×0.5"
        '
        'linJalnorexLine38
        '
        Me.linJalnorexLine38.LineType = JalnorexLine.LineTypes.Horizental
        Me.linJalnorexLine38.Location = New System.Drawing.Point(66, 757)
        Me.linJalnorexLine38.Name = "linJalnorexLine38"
        Me.linJalnorexLine38.Size = New System.Drawing.Size(35, 1)
        Me.linJalnorexLine38.TabIndex = 2308
        Me.linJalnorexLine38.TabStop = False
    End Sub

#End Region

End Class
End Namespace
