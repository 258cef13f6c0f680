Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase


    '''<summary>
    '''InitializeComponent の必要なメソッドです。コード エディタを使用して変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance29 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance34 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance18 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance26 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance20 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance28 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Me.JalnorexLine1.TabStop = False
        '
        'txtUriageKin2
        '
        Me.txtUriageKin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin2.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtUriageKin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin2.Location = New System.Drawing.Point(286, 776)
        Me.txtUriageKin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin2.Name = "txtUriageKin2"
        Me.txtUriageKin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageKin2.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin2.TabIndex = 46
        Me.txtUriageKin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin2.Value = Nothing
        '
        'lblTitle19
        '
        Appearance17.TextHAlignAsString = "Center"
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTitle19.Appearance = Appearance17
        Me.lblTitle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle19.Location = New System.Drawing.Point(418, 140)
        Me.lblTitle19.Name = "lblTitle19"
        Me.lblTitle19.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle19.TabIndex = 2020
        Me.lblTitle19.Text = "円"
        '
        'txtKaiteiUriage1
        '
        Me.txtKaiteiUriage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKaiteiUriage1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtKaiteiUriage1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtKaiteiUriage1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKaiteiUriage1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtKaiteiUriage1.Location = New System.Drawing.Point(676, 722)
        Me.txtKaiteiUriage1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKaiteiUriage1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKaiteiUriage1.Name = "txtKaiteiUriage1"
        Me.txtKaiteiUriage1.ReadOnly = True
        Me.txtKaiteiUriage1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtKaiteiUriage1.Size = New System.Drawing.Size(109, 21)
        Me.txtKaiteiUriage1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtKaiteiUriage1.TabIndex = 43
        Me.txtKaiteiUriage1.TabStop = False
        Me.txtKaiteiUriage1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtKaiteiUriage1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKaiteiUriage1.Value = Nothing
        '
        'lblTitle8
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblTitle8.Appearance = Appearance11
        Me.lblTitle8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle8.Location = New System.Drawing.Point(688, 78)
        Me.lblTitle8.Name = "lblTitle8"
        Me.lblTitle8.Size = New System.Drawing.Size(88, 16)
        Me.lblTitle8.TabIndex = 2018
        Me.lblTitle8.Text = "(2)×(3)"
        '
        'txtUriageJigyoNendo1To
        '
        Me.txtUriageJigyoNendo1To.ButtonWidth = 14
        Me.txtUriageJigyoNendo1To.Day = 0
        Me.txtUriageJigyoNendo1To.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1To.Era = "令和"
        Me.txtUriageJigyoNendo1To.EraNumber = 5
        Me.txtUriageJigyoNendo1To.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1To.EraSetting = True
        Me.txtUriageJigyoNendo1To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo1To.Location = New System.Drawing.Point(60, 733)
        Me.txtUriageJigyoNendo1To.Month = 0
        Me.txtUriageJigyoNendo1To.Name = "txtUriageJigyoNendo1To"
        Me.txtUriageJigyoNendo1To.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo1To.TabIndex = 39
        Me.txtUriageJigyoNendo1To.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1To.Year = 0
        '
        'txtUriageJigyoNendo1From
        '
        Me.txtUriageJigyoNendo1From.ButtonWidth = 14
        Me.txtUriageJigyoNendo1From.Day = 0
        Me.txtUriageJigyoNendo1From.DefaultValue = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1From.Era = "令和"
        Me.txtUriageJigyoNendo1From.EraNumber = 5
        Me.txtUriageJigyoNendo1From.EraRangeDate = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1From.EraSetting = True
        Me.txtUriageJigyoNendo1From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageJigyoNendo1From.Location = New System.Drawing.Point(60, 709)
        Me.txtUriageJigyoNendo1From.Month = 0
        Me.txtUriageJigyoNendo1From.Name = "txtUriageJigyoNendo1From"
        Me.txtUriageJigyoNendo1From.Size = New System.Drawing.Size(138, 23)
        Me.txtUriageJigyoNendo1From.TabIndex = 38
        Me.txtUriageJigyoNendo1From.Value = New Date(CType(0, Long))
        Me.txtUriageJigyoNendo1From.Year = 0
        '
        'lblKaiteiUriageToki
        '
        Appearance29.TextHAlignAsString = "Center"
        Appearance29.TextVAlignAsString = "Middle"
        Me.lblKaiteiUriageToki.Appearance = Appearance29
        Me.lblKaiteiUriageToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKaiteiUriageToki.Location = New System.Drawing.Point(4, 1030)
        Me.lblKaiteiUriageToki.Name = "lblKaiteiUriageToki"
        Me.lblKaiteiUriageToki.Size = New System.Drawing.Size(26, 52)
        Me.lblKaiteiUriageToki.TabIndex = 2017
        Me.lblKaiteiUriageToki.Text = "当期"
        '
        'NumberLabel4
        '
        Appearance34.TextHAlignAsString = "Center"
        Appearance34.TextVAlignAsString = "Middle"
        Me.NumberLabel4.Appearance = Appearance34
        Me.NumberLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel4.Location = New System.Drawing.Point(718, 118)
        Me.NumberLabel4.Name = "NumberLabel4"
        Me.NumberLabel4.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel4.TabIndex = 2014
        Me.NumberLabel4.Text = "4"
        '
        'NumberLabel3
        '
        Appearance18.TextHAlignAsString = "Center"
        Appearance18.TextVAlignAsString = "Middle"
        Me.NumberLabel3.Appearance = Appearance18
        Me.NumberLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel3.Location = New System.Drawing.Point(522, 118)
        Me.NumberLabel3.Name = "NumberLabel3"
        Me.NumberLabel3.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel3.TabIndex = 2013
        Me.NumberLabel3.Text = "3"
        '
        'NumberLabel2
        '
        Appearance26.TextHAlignAsString = "Center"
        Appearance26.TextVAlignAsString = "Middle"
        Me.NumberLabel2.Appearance = Appearance26
        Me.NumberLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel2.Location = New System.Drawing.Point(330, 118)
        Me.NumberLabel2.Name = "NumberLabel2"
        Me.NumberLabel2.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel2.TabIndex = 2012
        Me.NumberLabel2.Text = "2"
        '
        'lblTitle9
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTitle9.Appearance = Appearance12
        Me.lblTitle9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle9.Location = New System.Drawing.Point(4, 714)
        Me.lblTitle9.Name = "lblTitle9"
        Me.lblTitle9.Size = New System.Drawing.Size(26, 306)
        Me.lblTitle9.TabIndex = 2011
        Me.lblTitle9.Text = "売" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "上" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "調" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'txtUriageTogaiGetsusu1
        '
        Me.txtUriageTogaiGetsusu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtUriageTogaiGetsusu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtUriageTogaiGetsusu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtUriageTogaiGetsusu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtUriageTogaiGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageTogaiGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtUriageTogaiGetsusu1.Location = New System.Drawing.Point(522, 710)
        Me.txtUriageTogaiGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtUriageTogaiGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageTogaiGetsusu1.Name = "txtUriageTogaiGetsusu1"
        Me.txtUriageTogaiGetsusu1.ReadOnly = True
        Me.txtUriageTogaiGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageTogaiGetsusu1.Size = New System.Drawing.Size(23, 18)
        Me.txtUriageTogaiGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageTogaiGetsusu1.TabIndex = 41
        Me.txtUriageTogaiGetsusu1.TabStop = False
        Me.txtUriageTogaiGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageTogaiGetsusu1.Value = Nothing
        '
        'txtRenketsuGetsusu1
        '
        Me.txtRenketsuGetsusu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtRenketsuGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRenketsuGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtRenketsuGetsusu1.Location = New System.Drawing.Point(522, 736)
        Me.txtRenketsuGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtRenketsuGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtRenketsuGetsusu1.Name = "txtRenketsuGetsusu1"
        Me.txtRenketsuGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtRenketsuGetsusu1.Size = New System.Drawing.Size(23, 18)
        Me.txtRenketsuGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtRenketsuGetsusu1.TabIndex = 42
        Me.txtRenketsuGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtRenketsuGetsusu1.Value = Nothing
        '
        'JalnorexLine25
        '
        Me.JalnorexLine25.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine25.Location = New System.Drawing.Point(516, 732)
        Me.JalnorexLine25.Name = "JalnorexLine25"
        Me.JalnorexLine25.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine25.TabIndex = 1978
        Me.JalnorexLine25.TabStop = False
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(456, 72)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(160, 1)
        Me.JalnorexLine17.TabIndex = 308
        Me.JalnorexLine17.TabStop = False
        '
        'lblTitle5
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTitle5.Appearance = Appearance13
        Me.lblTitle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle5.JustifyFull = True
        Me.lblTitle5.Location = New System.Drawing.Point(472, 78)
        Me.lblTitle5.Name = "lblTitle5"
        Me.lblTitle5.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle5.TabIndex = 305
        Me.lblTitle5.Text = "(1)の事業年度の月数"
        '
        'lblTitle4
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTitle4.Appearance = Appearance7
        Me.lblTitle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle4.JustifyFull = True
        Me.lblTitle4.Location = New System.Drawing.Point(472, 54)
        Me.lblTitle4.Name = "lblTitle4"
        Me.lblTitle4.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle4.TabIndex = 303
        Me.lblTitle4.Text = "当期の月数"
        '
        'lblTitle20
        '
        Appearance20.TextHAlignAsString = "Center"
        Appearance20.TextVAlignAsString = "Middle"
        Me.lblTitle20.Appearance = Appearance20
        Me.lblTitle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle20.Location = New System.Drawing.Point(810, 140)
        Me.lblTitle20.Name = "lblTitle20"
        Me.lblTitle20.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle20.TabIndex = 295
        Me.lblTitle20.Text = "円"
        '
        'lblTitle7
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTitle7.Appearance = Appearance14
        Me.lblTitle7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle7.JustifyFull = True
        Me.lblTitle7.Location = New System.Drawing.Point(666, 622)
        Me.lblTitle7.Name = "lblTitle7"
        Me.lblTitle7.Size = New System.Drawing.Size(132, 15)
        Me.lblTitle7.TabIndex = 294
        Me.lblTitle7.Text = "改定売上金額"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine19.Location = New System.Drawing.Point(632, 32)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(1, 482)
        Me.JalnorexLine19.TabIndex = 292
        Me.JalnorexLine19.TabStop = False
        '
        'JalnorexLine37
        '
        Me.JalnorexLine37.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine37.Location = New System.Drawing.Point(0, 460)
        Me.JalnorexLine37.Name = "JalnorexLine37"
        Me.JalnorexLine37.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine37.TabIndex = 266
        Me.JalnorexLine37.TabStop = False
        '
        'JalnorexLine33
        '
        Me.JalnorexLine33.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine33.Location = New System.Drawing.Point(32, 406)
        Me.JalnorexLine33.Name = "JalnorexLine33"
        Me.JalnorexLine33.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine33.TabIndex = 265
        Me.JalnorexLine33.TabStop = False
        '
        'JalnorexLine31
        '
        Me.JalnorexLine31.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine31.Location = New System.Drawing.Point(32, 352)
        Me.JalnorexLine31.Name = "JalnorexLine31"
        Me.JalnorexLine31.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine31.TabIndex = 264
        Me.JalnorexLine31.TabStop = False
        '
        'JalnorexLine29
        '
        Me.JalnorexLine29.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine29.Location = New System.Drawing.Point(32, 298)
        Me.JalnorexLine29.Name = "JalnorexLine29"
        Me.JalnorexLine29.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine29.TabIndex = 263
        Me.JalnorexLine29.TabStop = False
        '
        'JalnorexLine27
        '
        Me.JalnorexLine27.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine27.Location = New System.Drawing.Point(32, 244)
        Me.JalnorexLine27.Name = "JalnorexLine27"
        Me.JalnorexLine27.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine27.TabIndex = 262
        Me.JalnorexLine27.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(32, 190)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine23.TabIndex = 261
        Me.JalnorexLine23.TabStop = False
        '
        'txtUriageKin1
        '
        Me.txtUriageKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtUriageKin1.ClearAction = GrapeCity.Win.Input.ClearAction.ResetValue
        Me.txtUriageKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUriageKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtUriageKin1.Location = New System.Drawing.Point(286, 722)
        Me.txtUriageKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtUriageKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtUriageKin1.Name = "txtUriageKin1"
        Me.txtUriageKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.Calculator, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtUriageKin1.Size = New System.Drawing.Size(109, 21)
        Me.txtUriageKin1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtUriageKin1.TabIndex = 40
        Me.txtUriageKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtUriageKin1.Value = Nothing
        '
        'NumberLabel1
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.NumberLabel1.Appearance = Appearance8
        Me.NumberLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel1.Location = New System.Drawing.Point(112, 118)
        Me.NumberLabel1.Name = "NumberLabel1"
        Me.NumberLabel1.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel1.TabIndex = 253
        Me.NumberLabel1.Text = "1"
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine22.Location = New System.Drawing.Point(32, 136)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(1, 325)
        Me.JalnorexLine22.TabIndex = 252
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine21.Location = New System.Drawing.Point(438, 32)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(1, 429)
        Me.JalnorexLine21.TabIndex = 239
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine39
        '
        Me.JalnorexLine39.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine39.Location = New System.Drawing.Point(244, 32)
        Me.JalnorexLine39.Name = "JalnorexLine39"
        Me.JalnorexLine39.Size = New System.Drawing.Size(1, 429)
        Me.JalnorexLine39.TabIndex = 238
        Me.JalnorexLine39.TabStop = False
        '
        'JalnorexLine40
        '
        Me.JalnorexLine40.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine40.Location = New System.Drawing.Point(0, 136)
        Me.JalnorexLine40.Name = "JalnorexLine40"
        Me.JalnorexLine40.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine40.TabIndex = 237
        Me.JalnorexLine40.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(0, 112)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine41.TabIndex = 236
        Me.JalnorexLine41.TabStop = False
        '
        'lblTitle2
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTitle2.Appearance = Appearance15
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.JustifyFull = True
        Me.lblTitle2.Location = New System.Drawing.Point(42, 64)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(160, 15)
        Me.lblTitle2.TabIndex = 233
        Me.lblTitle2.Text = "事業年度"
        '
        'lblTitle3
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle3.Appearance = Appearance9
        Me.lblTitle3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle3.JustifyFull = True
        Me.lblTitle3.Location = New System.Drawing.Point(260, 632)
        Me.lblTitle3.Name = "lblTitle3"
        Me.lblTitle3.Size = New System.Drawing.Size(158, 15)
        Me.lblTitle3.TabIndex = 231
        Me.lblTitle3.Text = "売上金額"
        '
        'JalnorexLine114
        '
        Me.JalnorexLine114.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine114.Location = New System.Drawing.Point(0, 32)
        Me.JalnorexLine114.Name = "JalnorexLine114"
        Me.JalnorexLine114.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine114.TabIndex = 230
        Me.JalnorexLine114.TabStop = False
        '
        'llblTitle1
        '
        Appearance28.TextHAlignAsString = "Center"
        Appearance28.TextVAlignAsString = "Middle"
        Me.llblTitle1.Appearance = Appearance28
        Me.llblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.llblTitle1.JustifyFull = True
        Me.llblTitle1.Location = New System.Drawing.Point(148, 575)
        Me.llblTitle1.Name = "llblTitle1"
        Me.llblTitle1.Size = New System.Drawing.Size(540, 20)
        Me.llblTitle1.TabIndex = 1
        Me.llblTitle1.Text = "平均売上金額の計算"
        '
        'JalnorexLine28
        '
        Me.JalnorexLine28.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine28.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom_Right
        Me.JalnorexLine28.Location = New System.Drawing.Point(30, 1028)
        Me.JalnorexLine28.Name = "JalnorexLine28"
        Me.JalnorexLine28.Size = New System.Drawing.Size(216, 54)
        Me.JalnorexLine28.TabIndex = 2057
        Me.JalnorexLine28.TabStop = False
        '
        'JalnorexLine51
        '
        Me.JalnorexLine51.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine51.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom_Right
        Me.JalnorexLine51.Location = New System.Drawing.Point(244, 1030)
        Me.JalnorexLine51.Name = "JalnorexLine51"
        Me.JalnorexLine51.Size = New System.Drawing.Size(194, 52)
        Me.JalnorexLine51.TabIndex = 2062
        Me.JalnorexLine51.TabStop = False
        '
        'JalnorexLine116
        '
        Me.JalnorexLine116.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.JalnorexLine116.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.LeftBottom_Right
        Me.JalnorexLine116.Location = New System.Drawing.Point(438, 1028)
        Me.JalnorexLine116.Name = "JalnorexLine116"
        Me.JalnorexLine116.Size = New System.Drawing.Size(194, 54)
        Me.JalnorexLine116.TabIndex = 2063
        Me.JalnorexLine116.TabStop = False
        '
        'JalnorexLine34
        '
        Me.JalnorexLine34.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine34.Location = New System.Drawing.Point(0, 0)
        Me.JalnorexLine34.Name = "JalnorexLine34"
        Me.JalnorexLine34.Size = New System.Drawing.Size(1, 1370)
        Me.JalnorexLine34.TabIndex = 516
        Me.JalnorexLine34.TabStop = False
        '
        'txtYokukiJigyoNendo4
        '
        Me.txtYokukiJigyoNendo4.ButtonWidth = 10
        Me.txtYokukiJigyoNendo4.Day = 0
        Me.txtYokukiJigyoNendo4.DefaultValue = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo4.Era = ""
        Me.txtYokukiJigyoNendo4.EraNumber = 0
        Me.txtYokukiJigyoNendo4.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo4.EraSetting = True
        Me.txtYokukiJigyoNendo4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiJigyoNendo4.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiJigyoNendo4.Month = 0
        Me.txtYokukiJigyoNendo4.Name = "txtYokukiJigyoNendo4"
        Me.txtYokukiJigyoNendo4.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiJigyoNendo4.TabIndex = 55
        Me.txtYokukiJigyoNendo4.Value = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo4.Year = 0
        '
        'txtYokukiJigyoNendo3
        '
        Me.txtYokukiJigyoNendo3.ButtonWidth = 10
        Me.txtYokukiJigyoNendo3.Day = 0
        Me.txtYokukiJigyoNendo3.DefaultValue = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo3.Era = ""
        Me.txtYokukiJigyoNendo3.EraNumber = 0
        Me.txtYokukiJigyoNendo3.EraRangeDate = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo3.EraSetting = True
        Me.txtYokukiJigyoNendo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYokukiJigyoNendo3.Location = New System.Drawing.Point(34, 14)
        Me.txtYokukiJigyoNendo3.Month = 0
        Me.txtYokukiJigyoNendo3.Name = "txtYokukiJigyoNendo3"
        Me.txtYokukiJigyoNendo3.Size = New System.Drawing.Size(20, 12)
        Me.txtYokukiJigyoNendo3.TabIndex = 54
        Me.txtYokukiJigyoNendo3.Value = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo3.Year = 0
        '
        'txtYokukiJigyoNendo2
        '
        Me.txtYokukiJigyoNendo2.ButtonWidth = 10
        Me.txtYokukiJigyoNendo2.Day = 0
        Me.txtYokukiJigyoNendo2.DefaultValue = New Date(CType(0, Long))
        Me.txtYokukiJigyoNendo2.Era = ""
        Me.txtYokukiJigyoNendo2.EraNumber = 0
    End Sub

End Class
