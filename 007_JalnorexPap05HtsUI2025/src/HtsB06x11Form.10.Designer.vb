Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Framework.UI
Partial Public Class frmHtsB06x11
    Inherits frmHtsTreePageBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtChoseiTogaiGetsusu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu2.Name = "txtChoseiTogaiGetsusu2"
        Me.txtChoseiTogaiGetsusu2.ReadOnly = True
        Me.txtChoseiTogaiGetsusu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiTogaiGetsusu2.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu2.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu2.TabIndex = 9
        Me.txtChoseiTogaiGetsusu2.TabStop = False
        Me.txtChoseiTogaiGetsusu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiTogaiGetsusu2.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu2
        '
        Me.txtChoseiRenketsuGetsusu2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu2.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiRenketsuGetsusu2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu2.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu2.Location = New System.Drawing.Point(522, 222)
        Me.txtChoseiRenketsuGetsusu2.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu2.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu2.Name = "txtChoseiRenketsuGetsusu2"
        Me.txtChoseiRenketsuGetsusu2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiRenketsuGetsusu2.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu2.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu2.TabIndex = 10
        Me.txtChoseiRenketsuGetsusu2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiRenketsuGetsusu2.Value = Nothing
        '
        'JalnorexLine124
        '
        Me.JalnorexLine124.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine124.Location = New System.Drawing.Point(516, 218)
        Me.JalnorexLine124.Name = "JalnorexLine124"
        Me.JalnorexLine124.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine124.TabIndex = 2113
        Me.JalnorexLine124.TabStop = False
        '
        'txtChoseiKin2
        '
        Me.txtChoseiKin2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin2.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiKin2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin2.Location = New System.Drawing.Point(286, 208)
        Me.txtChoseiKin2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin2.Name = "txtChoseiKin2"
        Me.txtChoseiKin2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKin2.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin2.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin2.TabIndex = 8
        Me.txtChoseiKin2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKin2.Value = Nothing
        '
        'lblTitle22
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblTitle22.Appearance = Appearance1
        Me.lblTitle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle22.Location = New System.Drawing.Point(418, 708)
        Me.lblTitle22.Name = "lblTitle22"
        Me.lblTitle22.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle22.TabIndex = 2108
        Me.lblTitle22.Text = "円"
        '
        'txtChoseiKaiteiShikenGaku1
        '
        Me.txtChoseiKaiteiShikenGaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKaiteiShikenGaku1.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiKaiteiShikenGaku1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiKaiteiShikenGaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKaiteiShikenGaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChoseiKaiteiShikenGaku1.Location = New System.Drawing.Point(676, 154)
        Me.txtChoseiKaiteiShikenGaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKaiteiShikenGaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKaiteiShikenGaku1.Name = "txtChoseiKaiteiShikenGaku1"
        Me.txtChoseiKaiteiShikenGaku1.ReadOnly = True
        Me.txtChoseiKaiteiShikenGaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKaiteiShikenGaku1.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKaiteiShikenGaku1.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKaiteiShikenGaku1.TabIndex = 5
        Me.txtChoseiKaiteiShikenGaku1.TabStop = False
        Me.txtChoseiKaiteiShikenGaku1.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Center
        Me.txtChoseiKaiteiShikenGaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKaiteiShikenGaku1.Value = Nothing
        '
        'lblTitle17
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblTitle17.Appearance = Appearance2
        Me.lblTitle17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle17.Location = New System.Drawing.Point(688, 646)
        Me.lblTitle17.Name = "lblTitle17"
        Me.lblTitle17.Size = New System.Drawing.Size(88, 16)
        Me.lblTitle17.TabIndex = 2106
        Me.lblTitle17.Text = "(7)×(8)"
        '
        'txtChoseiJigyoNendo1To
        '
        Me.txtChoseiJigyoNendo1To.ButtonWidth = 14
        Me.txtChoseiJigyoNendo1To.Day = 0
        Me.txtChoseiJigyoNendo1To.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1To.Era = "令和"
        Me.txtChoseiJigyoNendo1To.EraNumber = 5
        Me.txtChoseiJigyoNendo1To.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1To.EraSetting = True
        Me.txtChoseiJigyoNendo1To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo1To.Location = New System.Drawing.Point(60, 165)
        Me.txtChoseiJigyoNendo1To.Month = 0
        Me.txtChoseiJigyoNendo1To.Name = "txtChoseiJigyoNendo1To"
        Me.txtChoseiJigyoNendo1To.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo1To.TabIndex = 1
        Me.txtChoseiJigyoNendo1To.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1To.Year = 0
        '
        'txtChoseiJigyoNendo1From
        '
        Me.txtChoseiJigyoNendo1From.ButtonWidth = 14
        Me.txtChoseiJigyoNendo1From.Day = 0
        Me.txtChoseiJigyoNendo1From.DefaultValue = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1From.Era = "令和"
        Me.txtChoseiJigyoNendo1From.EraNumber = 5
        Me.txtChoseiJigyoNendo1From.EraRangeDate = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1From.EraSetting = True
        Me.txtChoseiJigyoNendo1From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiJigyoNendo1From.Location = New System.Drawing.Point(60, 141)
        Me.txtChoseiJigyoNendo1From.Month = 0
        Me.txtChoseiJigyoNendo1From.Name = "txtChoseiJigyoNendo1From"
        Me.txtChoseiJigyoNendo1From.Size = New System.Drawing.Size(138, 23)
        Me.txtChoseiJigyoNendo1From.TabIndex = 0
        Me.txtChoseiJigyoNendo1From.Value = New Date(CType(0, Long))
        Me.txtChoseiJigyoNendo1From.Year = 0
        '
        'NumberLabel9
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.NumberLabel9.Appearance = Appearance3
        Me.NumberLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel9.Location = New System.Drawing.Point(718, 686)
        Me.NumberLabel9.Name = "lblNo09"
        Me.NumberLabel9.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel9.TabIndex = 2105
        Me.NumberLabel9.Text = "9"
        '
        'NumberLabel8
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.NumberLabel8.Appearance = Appearance4
        Me.NumberLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel8.Location = New System.Drawing.Point(522, 686)
        Me.NumberLabel8.Name = "lblNo8"
        Me.NumberLabel8.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel8.TabIndex = 2104
        Me.NumberLabel8.Text = "8"
        '
        'NumberLabel7
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.NumberLabel7.Appearance = Appearance5
        Me.NumberLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel7.Location = New System.Drawing.Point(330, 686)
        Me.NumberLabel7.Name = "lblNo7"
        Me.NumberLabel7.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel7.TabIndex = 2103
        Me.NumberLabel7.Text = "7"
        '
        'lblTitle18
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTitle18.Appearance = Appearance6
        Me.lblTitle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle18.Location = New System.Drawing.Point(4, 146)
        Me.lblTitle18.Name = "lblTitle18"
        Me.lblTitle18.Size = New System.Drawing.Size(26, 306)
        Me.lblTitle18.TabIndex = 2102
        Me.lblTitle18.Text = "調" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "整" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "対" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "象" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "年" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "度"
        '
        'txtChoseiTogaiGetsusu1
        '
        Me.txtChoseiTogaiGetsusu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiTogaiGetsusu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChoseiTogaiGetsusu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChoseiTogaiGetsusu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChoseiTogaiGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiTogaiGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiTogaiGetsusu1.Location = New System.Drawing.Point(522, 142)
        Me.txtChoseiTogaiGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiTogaiGetsusu1.Name = "txtChoseiTogaiGetsusu1"
        Me.txtChoseiTogaiGetsusu1.ReadOnly = True
        Me.txtChoseiTogaiGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiTogaiGetsusu1.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiTogaiGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiTogaiGetsusu1.TabIndex = 3
        Me.txtChoseiTogaiGetsusu1.TabStop = False
        Me.txtChoseiTogaiGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiTogaiGetsusu1.Value = Nothing
        '
        'txtChoseiRenketsuGetsusu1
        '
        Me.txtChoseiRenketsuGetsusu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu1.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiRenketsuGetsusu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiRenketsuGetsusu1.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtChoseiRenketsuGetsusu1.Location = New System.Drawing.Point(522, 168)
        Me.txtChoseiRenketsuGetsusu1.MaxValue = New Decimal(New Integer() {12, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu1.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiRenketsuGetsusu1.Name = "txtChoseiRenketsuGetsusu1"
        Me.txtChoseiRenketsuGetsusu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiRenketsuGetsusu1.Size = New System.Drawing.Size(23, 18)
        Me.txtChoseiRenketsuGetsusu1.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiRenketsuGetsusu1.TabIndex = 4
        Me.txtChoseiRenketsuGetsusu1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiRenketsuGetsusu1.Value = Nothing
        '
        'JalnorexLine125
        '
        Me.JalnorexLine125.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine125.Location = New System.Drawing.Point(516, 164)
        Me.JalnorexLine125.Name = "JalnorexLine125"
        Me.JalnorexLine125.Size = New System.Drawing.Size(35, 1)
        Me.JalnorexLine125.TabIndex = 2100
        Me.JalnorexLine125.TabStop = False
        '
        'JalnorexLine126
        '
        Me.JalnorexLine126.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine126.Location = New System.Drawing.Point(454, 640)
        Me.JalnorexLine126.Name = "JalnorexLine126"
        Me.JalnorexLine126.Size = New System.Drawing.Size(160, 1)
        Me.JalnorexLine126.TabIndex = 2099
        Me.JalnorexLine126.TabStop = False
        '
        'lblTitle14
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTitle14.Appearance = Appearance7
        Me.lblTitle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle14.JustifyFull = True
        Me.lblTitle14.Location = New System.Drawing.Point(472, 646)
        Me.lblTitle14.Name = "lblTitle14"
        Me.lblTitle14.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle14.TabIndex = 2098
        Me.lblTitle14.Text = "(6)の事業年度の月数"
        '
        'lblTitle13
        '
        Appearance8.TextHAlignAsString = "Center"
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblTitle13.Appearance = Appearance8
        Me.lblTitle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle13.JustifyFull = True
        Me.lblTitle13.Location = New System.Drawing.Point(472, 622)
        Me.lblTitle13.Name = "lblTitle13"
        Me.lblTitle13.Size = New System.Drawing.Size(128, 16)
        Me.lblTitle13.TabIndex = 2096
        Me.lblTitle13.Text = "当期の月数"
        '
        'lblTitle23
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblTitle23.Appearance = Appearance9
        Me.lblTitle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle23.Location = New System.Drawing.Point(810, 708)
        Me.lblTitle23.Name = "lblTitle23"
        Me.lblTitle23.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle23.TabIndex = 2095
        Me.lblTitle23.Text = "円"
        '
        'lblTitle16
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblTitle16.Appearance = Appearance10
        Me.lblTitle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle16.JustifyFull = True
        Me.lblTitle16.Location = New System.Drawing.Point(648, 54)
        Me.lblTitle16.Name = "lblTitle16"
        Me.lblTitle16.Size = New System.Drawing.Size(166, 15)
        Me.lblTitle16.TabIndex = 2094
        Me.lblTitle16.Text = "改定試験研究費の額"
        '
        'JalnorexLine127
        '
        Me.JalnorexLine127.LineType = FrameWork.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine127.Location = New System.Drawing.Point(632, 600)
        Me.JalnorexLine127.Name = "JalnorexLine127"
        Me.JalnorexLine127.Size = New System.Drawing.Size(1, 537)
        Me.JalnorexLine127.TabIndex = 2093
        Me.JalnorexLine127.TabStop = False
        '
        'JalnorexLine128
        '
        Me.JalnorexLine128.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine128.Location = New System.Drawing.Point(32, 974)
        Me.JalnorexLine128.Name = "JalnorexLine128"
        Me.JalnorexLine128.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine128.TabIndex = 2092
        Me.JalnorexLine128.TabStop = False
        '
        'JalnorexLine129
        '
        Me.JalnorexLine129.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine129.Location = New System.Drawing.Point(32, 920)
        Me.JalnorexLine129.Name = "JalnorexLine129"
        Me.JalnorexLine129.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine129.TabIndex = 2091
        Me.JalnorexLine129.TabStop = False
        '
        'JalnorexLine130
        '
        Me.JalnorexLine130.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine130.Location = New System.Drawing.Point(32, 866)
        Me.JalnorexLine130.Name = "JalnorexLine130"
        Me.JalnorexLine130.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine130.TabIndex = 2090
        Me.JalnorexLine130.TabStop = False
        '
        'JalnorexLine131
        '
        Me.JalnorexLine131.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine131.Location = New System.Drawing.Point(32, 812)
        Me.JalnorexLine131.Name = "JalnorexLine131"
        Me.JalnorexLine131.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine131.TabIndex = 2089
        Me.JalnorexLine131.TabStop = False
        '
        'JalnorexLine132
        '
        Me.JalnorexLine132.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine132.Location = New System.Drawing.Point(32, 758)
        Me.JalnorexLine132.Name = "JalnorexLine132"
        Me.JalnorexLine132.Size = New System.Drawing.Size(799, 1)
        Me.JalnorexLine132.TabIndex = 2088
        Me.JalnorexLine132.TabStop = False
        '
        'txtChoseiKin1
        '
        Me.txtChoseiKin1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChoseiKin1.ClearAction = GrapeCity.Win.Input.ClearAction.SetValueNull
        Me.txtChoseiKin1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChoseiKin1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChoseiKin1.Location = New System.Drawing.Point(286, 154)
        Me.txtChoseiKin1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChoseiKin1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChoseiKin1.Name = "txtChoseiKin1"
        Me.txtChoseiKin1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtChoseiKin1.Size = New System.Drawing.Size(109, 21)
        Me.txtChoseiKin1.Spin = New GrapeCity.Win.Input.Spin(0I, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.Show, System.Windows.Forms.FlatStyle.System)
        Me.txtChoseiKin1.TabIndex = 2
        Me.txtChoseiKin1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChoseiKin1.Value = Nothing
        '
        'NumberLabel6
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.NumberLabel6.Appearance = Appearance11
        Me.NumberLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumberLabel6.Location = New System.Drawing.Point(112, 686)
        Me.NumberLabel6.Name = "lblNo6"
        Me.NumberLabel6.Size = New System.Drawing.Size(21, 15)
        Me.NumberLabel6.TabIndex = 2087
        Me.NumberLabel6.Text = "6"
        '
        'JalnorexLine133
        '
        Me.JalnorexLine133.LineType = FrameWork.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine133.Location = New System.Drawing.Point(32, 704)
        Me.JalnorexLine133.Name = "JalnorexLine133"
        Me.JalnorexLine133.Size = New System.Drawing.Size(1, 378)
        Me.JalnorexLine133.TabIndex = 2086
        Me.JalnorexLine133.TabStop = False
        '
        'JalnorexLine134
        '
        Me.JalnorexLine134.LineType = FrameWork.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine134.Location = New System.Drawing.Point(438, 600)
        Me.JalnorexLine134.Name = "JalnorexLine134"
        Me.JalnorexLine134.Size = New System.Drawing.Size(1, 482)
        Me.JalnorexLine134.TabIndex = 2085
        Me.JalnorexLine134.TabStop = False
        '
        'JalnorexLine135
        '
        Me.JalnorexLine135.LineType = FrameWork.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine135.Location = New System.Drawing.Point(244, 600)
        Me.JalnorexLine135.Name = "JalnorexLine135"
        Me.JalnorexLine135.Size = New System.Drawing.Size(1, 482)
        Me.JalnorexLine135.TabIndex = 2084
        Me.JalnorexLine135.TabStop = False
        '
        'JalnorexLine136
        '
        Me.JalnorexLine136.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine136.Location = New System.Drawing.Point(0, 704)
        Me.JalnorexLine136.Name = "JalnorexLine136"
        Me.JalnorexLine136.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine136.TabIndex = 2083
        Me.JalnorexLine136.TabStop = False
        '
        'JalnorexLine137
        '
        Me.JalnorexLine137.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine137.Location = New System.Drawing.Point(0, 680)
        Me.JalnorexLine137.Name = "JalnorexLine137"
        Me.JalnorexLine137.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine137.TabIndex = 2082
        Me.JalnorexLine137.TabStop = False
        '
        'lblTitle11
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTitle11.Appearance = Appearance12
        Me.lblTitle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle11.JustifyFull = True
        Me.lblTitle11.Location = New System.Drawing.Point(42, 632)
        Me.lblTitle11.Name = "lblTitle11"
        Me.lblTitle11.Size = New System.Drawing.Size(160, 16)
        Me.lblTitle11.TabIndex = 2081
        Me.lblTitle11.Text = "事業年度"
        '
        'lblTitle12
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTitle12.Appearance = Appearance13
        Me.lblTitle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle12.JustifyFull = True
        Me.lblTitle12.Location = New System.Drawing.Point(264, 64)
        Me.lblTitle12.Name = "lblTitle12"
        Me.lblTitle12.Size = New System.Drawing.Size(158, 16)
        Me.lblTitle12.TabIndex = 2080
        Me.lblTitle12.Text = "試験研究費の額"
        '
        'JalnorexLine30
        '
        Me.JalnorexLine30.LineType = FrameWork.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine30.Location = New System.Drawing.Point(466, 514)
        Me.JalnorexLine30.Name = "JalnorexLine30"
        Me.JalnorexLine30.Size = New System.Drawing.Size(1, 54)
        Me.JalnorexLine30.TabIndex = 2075
        Me.JalnorexLine30.TabStop = False
        '
        'JalnorexLine118
        '
        Me.JalnorexLine118.LineType = FrameWork.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine118.Location = New System.Drawing.Point(0, 600)
        Me.JalnorexLine118.Name = "JalnorexLine118"
        Me.JalnorexLine118.Size = New System.Drawing.Size(831, 1)
        Me.JalnorexLine118.TabIndex = 2073
        Me.JalnorexLine118.TabStop = False
        '
        'lblTitle10
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblTitle10.Appearance = Appearance14
        Me.lblTitle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle10.JustifyFull = True
        Me.lblTitle10.Location = New System.Drawing.Point(148, 8)
        Me.lblTitle10.Name = "lblTitle10"
        Me.lblTitle10.Size = New System.Drawing.Size(540, 20)
        Me.lblTitle10.TabIndex = 2072
        Me.lblTitle10.Text = "比較試験研究費の額の計算"
        '
        'lblTitle21
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTitle21.Appearance = Appearance15
        Me.lblTitle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle21.Location = New System.Drawing.Point(810, 518)
        Me.lblTitle21.Name = "lblTitle21"
        Me.lblTitle21.Size = New System.Drawing.Size(18, 16)
        Me.lblTitle21.TabIndex = 2071
        Me.lblTitle21.Text = "円"
    End Sub

End Class
