Partial Public Class frmHtsB05x02
    Inherits frmHtsTreePageBase

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim lblPart447_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim lblPart452_Appearance As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtShityosonNendo1_1.Era = "令和"
        Me.txtShityosonNendo1_1.EraNumber = 5
        Me.txtShityosonNendo1_1.EraRangeDate = New Date(0L)
        Me.txtShityosonNendo1_1.EraSetting = True
        Me.txtShityosonNendo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShityosonNendo1_1.Location = New System.Drawing.Point(25, 512)
        Me.txtShityosonNendo1_1.Month = 0
        Me.txtShityosonNendo1_1.Name = "txtShityosonNendo1_1"
        Me.txtShityosonNendo1_1.Size = New System.Drawing.Size(110, 23)
        Me.txtShityosonNendo1_1.TabIndex = 58
        Me.txtShityosonNendo1_1.Value = New Date(0L)
        Me.txtShityosonNendo1_1.Year = 0
        '
        'txtDofukenNendo2_2
        '
        Me.txtDofukenNendo2_2.ButtonWidth = 11
        Me.txtDofukenNendo2_2.CmbEraWidth = 22
        Me.txtDofukenNendo2_2.CmbNumWidth = 21
        Me.txtDofukenNendo2_2.Day = 0
        Me.txtDofukenNendo2_2.DefaultValue = New Date(0L)
        Me.txtDofukenNendo2_2.Era = "令和"
        Me.txtDofukenNendo2_2.EraNumber = 5
        Me.txtDofukenNendo2_2.EraRangeDate = New Date(0L)
        Me.txtDofukenNendo2_2.EraSetting = True
        Me.txtDofukenNendo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenNendo2_2.Location = New System.Drawing.Point(25, 339)
        Me.txtDofukenNendo2_2.Month = 0
        Me.txtDofukenNendo2_2.Name = "txtDofukenNendo2_2"
        Me.txtDofukenNendo2_2.Size = New System.Drawing.Size(110, 23)
        Me.txtDofukenNendo2_2.TabIndex = 42
        Me.txtDofukenNendo2_2.Value = New Date(0L)
        Me.txtDofukenNendo2_2.Year = 0
        '
        'txtDofukenNendo2_1
        '
        Me.txtDofukenNendo2_1.ButtonWidth = 11
        Me.txtDofukenNendo2_1.CmbEraWidth = 22
        Me.txtDofukenNendo2_1.CmbNumWidth = 21
        Me.txtDofukenNendo2_1.Day = 0
        Me.txtDofukenNendo2_1.DefaultValue = New Date(0L)
        Me.txtDofukenNendo2_1.Era = "令和"
        Me.txtDofukenNendo2_1.EraNumber = 5
        Me.txtDofukenNendo2_1.EraRangeDate = New Date(0L)
        Me.txtDofukenNendo2_1.EraSetting = True
        Me.txtDofukenNendo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenNendo2_1.Location = New System.Drawing.Point(25, 311)
        Me.txtDofukenNendo2_1.Month = 0
        Me.txtDofukenNendo2_1.Name = "txtDofukenNendo2_1"
        Me.txtDofukenNendo2_1.Size = New System.Drawing.Size(110, 23)
        Me.txtDofukenNendo2_1.TabIndex = 41
        Me.txtDofukenNendo2_1.Value = New Date(0L)
        Me.txtDofukenNendo2_1.Year = 0
        '
        'txtDofukenNendo1_2
        '
        Me.txtDofukenNendo1_2.ButtonWidth = 11
        Me.txtDofukenNendo1_2.CmbEraWidth = 22
        Me.txtDofukenNendo1_2.CmbNumWidth = 21
        Me.txtDofukenNendo1_2.Day = 0
        Me.txtDofukenNendo1_2.DefaultValue = New Date(0L)
        Me.txtDofukenNendo1_2.Era = "令和"
        Me.txtDofukenNendo1_2.EraNumber = 5
        Me.txtDofukenNendo1_2.EraRangeDate = New Date(0L)
        Me.txtDofukenNendo1_2.EraSetting = True
        Me.txtDofukenNendo1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenNendo1_2.Location = New System.Drawing.Point(25, 277)
        Me.txtDofukenNendo1_2.Month = 0
        Me.txtDofukenNendo1_2.Name = "txtDofukenNendo1_2"
        Me.txtDofukenNendo1_2.Size = New System.Drawing.Size(110, 23)
        Me.txtDofukenNendo1_2.TabIndex = 31
        Me.txtDofukenNendo1_2.Value = New Date(0L)
        Me.txtDofukenNendo1_2.Year = 0
        '
        'txtDofukenNendo1_1
        '
        Me.txtDofukenNendo1_1.ButtonWidth = 11
        Me.txtDofukenNendo1_1.CmbEraWidth = 22
        Me.txtDofukenNendo1_1.CmbNumWidth = 21
        Me.txtDofukenNendo1_1.Day = 0
        Me.txtDofukenNendo1_1.DefaultValue = New Date(0L)
        Me.txtDofukenNendo1_1.Era = "令和"
        Me.txtDofukenNendo1_1.EraNumber = 5
        Me.txtDofukenNendo1_1.EraRangeDate = New Date(0L)
        Me.txtDofukenNendo1_1.EraSetting = True
        Me.txtDofukenNendo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenNendo1_1.Location = New System.Drawing.Point(25, 249)
        Me.txtDofukenNendo1_1.Month = 0
        Me.txtDofukenNendo1_1.Name = "txtDofukenNendo1_1"
        Me.txtDofukenNendo1_1.Size = New System.Drawing.Size(110, 23)
        Me.txtDofukenNendo1_1.TabIndex = 30
        Me.txtDofukenNendo1_1.Value = New Date(0L)
        Me.txtDofukenNendo1_1.Year = 0
        '
        'txtHojinNendo2_2
        '
        Me.txtHojinNendo2_2.ButtonWidth = 11
        Me.txtHojinNendo2_2.CmbEraWidth = 22
        Me.txtHojinNendo2_2.CmbNumWidth = 21
        Me.txtHojinNendo2_2.Day = 0
        Me.txtHojinNendo2_2.DefaultValue = New Date(0L)
        Me.txtHojinNendo2_2.Era = "令和"
        Me.txtHojinNendo2_2.EraNumber = 5
        Me.txtHojinNendo2_2.EraRangeDate = New Date(0L)
        Me.txtHojinNendo2_2.EraSetting = True
        Me.txtHojinNendo2_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_2.Location = New System.Drawing.Point(25, 96)
        Me.txtHojinNendo2_2.Month = 0
        Me.txtHojinNendo2_2.Name = "txtHojinNendo2_2"
        Me.txtHojinNendo2_2.Size = New System.Drawing.Size(110, 23)
        Me.txtHojinNendo2_2.TabIndex = 12
        Me.txtHojinNendo2_2.Value = New Date(0L)
        Me.txtHojinNendo2_2.Year = 0
        '
        'txtHojinNendo2_1
        '
        Me.txtHojinNendo2_1.ButtonWidth = 11
        Me.txtHojinNendo2_1.CmbEraWidth = 22
        Me.txtHojinNendo2_1.CmbNumWidth = 21
        Me.txtHojinNendo2_1.Day = 0
        Me.txtHojinNendo2_1.DefaultValue = New Date(0L)
        Me.txtHojinNendo2_1.Era = "令和"
        Me.txtHojinNendo2_1.EraNumber = 5
        Me.txtHojinNendo2_1.EraRangeDate = New Date(0L)
        Me.txtHojinNendo2_1.EraSetting = True
        Me.txtHojinNendo2_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo2_1.Location = New System.Drawing.Point(25, 69)
        Me.txtHojinNendo2_1.Month = 0
        Me.txtHojinNendo2_1.Name = "txtHojinNendo2_1"
        Me.txtHojinNendo2_1.Size = New System.Drawing.Size(110, 23)
        Me.txtHojinNendo2_1.TabIndex = 11
        Me.txtHojinNendo2_1.Value = New Date(0L)
        Me.txtHojinNendo2_1.Year = 0
        '
        'txtHojinNendo1_2
        '
        Me.txtHojinNendo1_2.ButtonWidth = 11
        Me.txtHojinNendo1_2.CmbEraWidth = 22
        Me.txtHojinNendo1_2.CmbNumWidth = 21
        Me.txtHojinNendo1_2.Day = 0
        Me.txtHojinNendo1_2.DefaultValue = New Date(0L)
        Me.txtHojinNendo1_2.Era = "令和"
        Me.txtHojinNendo1_2.EraNumber = 5
        Me.txtHojinNendo1_2.EraRangeDate = New Date(0L)
        Me.txtHojinNendo1_2.EraSetting = True
        Me.txtHojinNendo1_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2.Location = New System.Drawing.Point(25, 35)
        Me.txtHojinNendo1_2.Month = 0
        Me.txtHojinNendo1_2.Name = "txtHojinNendo1_2"
        Me.txtHojinNendo1_2.Size = New System.Drawing.Size(110, 23)
        Me.txtHojinNendo1_2.TabIndex = 1
        Me.txtHojinNendo1_2.Value = New Date(0L)
        Me.txtHojinNendo1_2.Year = 0
        '
        'txtHojinHojinNendo1_1
        '
        Me.txtHojinHojinNendo1_1.ButtonWidth = 11
        Me.txtHojinHojinNendo1_1.CmbEraWidth = 22
        Me.txtHojinHojinNendo1_1.CmbNumWidth = 21
        Me.txtHojinHojinNendo1_1.Day = 0
        Me.txtHojinHojinNendo1_1.DefaultValue = New Date(0L)
        Me.txtHojinHojinNendo1_1.Era = "令和"
        Me.txtHojinHojinNendo1_1.EraNumber = 5
        Me.txtHojinHojinNendo1_1.EraRangeDate = New Date(0L)
        Me.txtHojinHojinNendo1_1.EraSetting = True
        Me.txtHojinHojinNendo1_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinHojinNendo1_1.Location = New System.Drawing.Point(25, 8)
        Me.txtHojinHojinNendo1_1.Month = 0
        Me.txtHojinHojinNendo1_1.Name = "txtHojinHojinNendo1_1"
        Me.txtHojinHojinNendo1_1.Size = New System.Drawing.Size(110, 23)
        Me.txtHojinHojinNendo1_1.TabIndex = 0
        Me.txtHojinHojinNendo1_1.Value = New Date(0L)
        Me.txtHojinHojinNendo1_1.Year = 0
        '
        'JalnorexLine9
        '
        Me.JalnorexLine9.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Type3
        Me.JalnorexLine9.Location = New System.Drawing.Point(156, 1)
        Me.JalnorexLine9.Name = "JalnorexLine9"
        Me.JalnorexLine9.Size = New System.Drawing.Size(1, 1171)
        Me.JalnorexLine9.TabIndex = 870
        Me.JalnorexLine9.TabStop = False
        '
        'txtHojinNendo1_2Kin3
        '
        Me.txtHojinNendo1_2Kin3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtHojinNendo1_2Kin3.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtHojinNendo1_2Kin3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHojinNendo1_2Kin3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtHojinNendo1_2Kin3.Location = New System.Drawing.Point(380, 41)
        Me.txtHojinNendo1_2Kin3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtHojinNendo1_2Kin3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtHojinNendo1_2Kin3.Name = "txtHojinNendo1_2Kin3"
        Me.txtHojinNendo1_2Kin3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtHojinNendo1_2Kin3.Size = New System.Drawing.Size(108, 21)
        Me.txtHojinNendo1_2Kin3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtHojinNendo1_2Kin3.TabIndex = 5
        Me.txtHojinNendo1_2Kin3.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtHojinNendo1_2Kin3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtHojinNendo1_2Kin3.Value = Nothing
        '
        'lblJigyozeiKeiNo
        '
        lblPart447_Appearance.TextHAlignAsString = "Center"
        lblPart447_Appearance.TextVAlignAsString = "Middle"
        Me.lblJigyozeiKeiNo.Appearance = lblPart447_Appearance
        Me.lblJigyozeiKeiNo.BackColorInternal = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.lblJigyozeiKeiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJigyozeiKeiNo.Location = New System.Drawing.Point(137, 900)
        Me.lblJigyozeiKeiNo.Name = "lblJigyozeiKeiNo"
        Me.lblJigyozeiKeiNo.Size = New System.Drawing.Size(19, 21)
        Me.lblJigyozeiKeiNo.TabIndex = 512
        Me.lblJigyozeiKeiNo.Text = "19"
        '
        'lblSonotanomono2
        '
        lblPart452_Appearance.TextHAlignAsString = "Center"
        lblPart452_Appearance.TextVAlignAsString = "Middle"
        Me.lblSonotanomono2.Appearance = lblPart452_Appearance
        Me.lblSonotanomono2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonotanomono2.Location = New System.Drawing.Point(428, 1202)
        Me.lblSonotanomono2.Name = "lblSonotanomono2"
        Me.lblSonotanomono2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblSonotanomono2.Size = New System.Drawing.Size(23, 152)
        Me.lblSonotanomono2.TabIndex = 929
        Me.lblSonotanomono2.Text = "そ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "他"
        '
        'txtJigyozeiNendo2Kin2
        '
        Me.txtJigyozeiNendo2Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo2Kin2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtJigyozeiNendo2Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo2Kin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo2Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo2Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo2Kin2.Location = New System.Drawing.Point(269, 827)
        Me.txtJigyozeiNendo2Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo2Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo2Kin2.Name = "txtJigyozeiNendo2Kin2"
        Me.txtJigyozeiNendo2Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozeiNendo2Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo2Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo2Kin2.TabIndex = 96
        Me.txtJigyozeiNendo2Kin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo2Kin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyozeiNendo2Kin2.Value = Nothing
        '
        'txtJigyozeiNendo1Kin2
        '
        Me.txtJigyozeiNendo1Kin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyozeiNendo1Kin2.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtJigyozeiNendo1Kin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyozeiNendo1Kin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyozeiNendo1Kin2.Location = New System.Drawing.Point(269, 766)
        Me.txtJigyozeiNendo1Kin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyozeiNendo1Kin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyozeiNendo1Kin2.Name = "txtJigyozeiNendo1Kin2"
        Me.txtJigyozeiNendo1Kin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyozeiNendo1Kin2.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyozeiNendo1Kin2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyozeiNendo1Kin2.TabIndex = 89
        Me.txtJigyozeiNendo1Kin2.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyozeiNendo1Kin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyozeiNendo1Kin2.Value = Nothing
        '
        'txtSonekiFusannyu
        '
        Me.txtSonekiFusannyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonekiFusannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonekiFusannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSonekiFusannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonekiFusannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSonekiFusannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonekiFusannyu.Location = New System.Drawing.Point(670, 1256)
        Me.txtSonekiFusannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonekiFusannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonekiFusannyu.Name = "txtSonekiFusannyu"
        Me.txtSonekiFusannyu.ReadOnly = True
        Me.txtSonekiFusannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonekiFusannyu.Size = New System.Drawing.Size(137, 21)
        Me.txtSonekiFusannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSonekiFusannyu.TabIndex = 165
        Me.txtSonekiFusannyu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonekiFusannyu.Value = Nothing
        '
        'txtSonekiSannyu
        '
        Me.txtSonekiSannyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonekiSannyu.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonekiSannyu.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtSonekiSannyu.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonekiSannyu.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSonekiSannyu.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonekiSannyu.Location = New System.Drawing.Point(670, 1217)
        Me.txtSonekiSannyu.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonekiSannyu.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonekiSannyu.Name = "txtSonekiSannyu"
        Me.txtSonekiSannyu.ReadOnly = True
        Me.txtSonekiSannyu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonekiSannyu.Size = New System.Drawing.Size(137, 21)
        Me.txtSonekiSannyu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtSonekiSannyu.TabIndex = 164
        Me.txtSonekiSannyu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtSonekiSannyu.Value = Nothing
        '
        'txtJigyoChukanToukiHasseiZei
        '
        Me.txtJigyoChukanToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtJigyoChukanToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtJigyoChukanToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoChukanToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoChukanToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJigyoChukanToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtJigyoChukanToukiHasseiZei.Location = New System.Drawing.Point(269, 868)
        Me.txtJigyoChukanToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtJigyoChukanToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtJigyoChukanToukiHasseiZei.Name = "txtJigyoChukanToukiHasseiZei"
        Me.txtJigyoChukanToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtJigyoChukanToukiHasseiZei.Size = New System.Drawing.Size(108, 21)
        Me.txtJigyoChukanToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtJigyoChukanToukiHasseiZei.TabIndex = 100
        Me.txtJigyoChukanToukiHasseiZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtJigyoChukanToukiHasseiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtJigyoChukanToukiHasseiZei.Value = Nothing
        '
        'txtShichosonKakuteiToukiHasseiNoufuZei
        '
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Location = New System.Drawing.Point(269, 679)
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Name = "txtShichosonKakuteiToukiHasseiNoufuZei"
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Size = New System.Drawing.Size(108, 21)
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.TabIndex = 85
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShichosonKakuteiToukiHasseiNoufuZei.Value = Nothing
        '
        'txtShichosonKakuteiToukiHasseiKampuZei
        '
        Me.txtShichosonKakuteiToukiHasseiKampuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiKampuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtShichosonKakuteiToukiHasseiKampuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKakuteiToukiHasseiKampuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Location = New System.Drawing.Point(269, 655)
        Me.txtShichosonKakuteiToukiHasseiKampuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonKakuteiToukiHasseiKampuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Name = "txtShichosonKakuteiToukiHasseiKampuZei"
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Size = New System.Drawing.Size(108, 21)
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonKakuteiToukiHasseiKampuZei.TabIndex = 84
        Me.txtShichosonKakuteiToukiHasseiKampuZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonKakuteiToukiHasseiKampuZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShichosonKakuteiToukiHasseiKampuZei.Value = Nothing
        '
        'txtShichosonChukanToukiHasseiZei
        '
        Me.txtShichosonChukanToukiHasseiZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShichosonChukanToukiHasseiZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtShichosonChukanToukiHasseiZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonChukanToukiHasseiZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonChukanToukiHasseiZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShichosonChukanToukiHasseiZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShichosonChukanToukiHasseiZei.Location = New System.Drawing.Point(269, 630)
        Me.txtShichosonChukanToukiHasseiZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShichosonChukanToukiHasseiZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShichosonChukanToukiHasseiZei.Name = "txtShichosonChukanToukiHasseiZei"
        Me.txtShichosonChukanToukiHasseiZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShichosonChukanToukiHasseiZei.Size = New System.Drawing.Size(108, 21)
        Me.txtShichosonChukanToukiHasseiZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtShichosonChukanToukiHasseiZei.TabIndex = 80
        Me.txtShichosonChukanToukiHasseiZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtShichosonChukanToukiHasseiZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Center
        Me.txtShichosonChukanToukiHasseiZei.Value = Nothing
        '
        'txtDofukenKakuteiToukiHasseiNoufuZei
        '
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.ClearAction = GrapeCity.Win.Input.ClearAction.ToZero
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Location = New System.Drawing.Point(269, 441)
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Name = "txtDofukenKakuteiToukiHasseiNoufuZei"
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Size = New System.Drawing.Size(108, 21)
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Left, False, GrapeCity.Win.Input.Visibility.Always, System.Windows.Forms.FlatStyle.System)
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.TabIndex = 57
        Me.txtDofukenKakuteiToukiHasseiNoufuZei.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    End Sub

End Class
