Partial Class frmHtsB06x06f
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''<summary>
    '''デザイナーサポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Dim Appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance
        Dim Appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance

        '
        'txtOkinawaKikaishutokuKojoKanogakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Name = "txtOkinawaKikaishutokuKojoKanogakuZenkiKei"
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabIndex = 0
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'lblOkinawaKikaishutokuGokei1
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuGokei1.Appearance = Appearance1
        Me.lblOkinawaKikaishutokuGokei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuGokei1.Location = New System.Drawing.Point(257, 259)
        Me.lblOkinawaKikaishutokuGokei1.Name = "lblOkinawaKikaishutokuGokei1"
        Me.lblOkinawaKikaishutokuGokei1.Size = New System.Drawing.Size(262, 38)
        Me.lblOkinawaKikaishutokuGokei1.TabIndex = 0
        Me.lblOkinawaKikaishutokuGokei1.Text = "計"
        '
        'lblOkinawaKikaishutokuNo2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuNo2.Appearance = Appearance2
        Me.lblOkinawaKikaishutokuNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuNo2.Location = New System.Drawing.Point(525, 164)
        Me.lblOkinawaKikaishutokuNo2.Name = "lblOkinawaKikaishutokuNo2"
        Me.lblOkinawaKikaishutokuNo2.Size = New System.Drawing.Size(20, 24)
        Me.lblOkinawaKikaishutokuNo2.TabIndex = 0
        Me.lblOkinawaKikaishutokuNo2.Text = "⑤"
        '
        'lblOkinawaKikaishutokuNo1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblOkinawaKikaishutokuNo1.Appearance = Appearance3
        Me.lblOkinawaKikaishutokuNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOkinawaKikaishutokuNo1.Location = New System.Drawing.Point(525, 131)
        Me.lblOkinawaKikaishutokuNo1.Name = "lblOkinawaKikaishutokuNo1"
        Me.lblOkinawaKikaishutokuNo1.Size = New System.Drawing.Size(20, 21)
        Me.lblOkinawaKikaishutokuNo1.TabIndex = 0
        Me.lblOkinawaKikaishutokuNo1.Text = "④"
        '
        'lblChushoKikaiShutokuNo3
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuNo3.Appearance = Appearance4
        Me.lblChushoKikaiShutokuNo3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuNo3.Location = New System.Drawing.Point(525, 74)
        Me.lblChushoKikaiShutokuNo3.Name = "lblChushoKikaiShutokuNo3"
        Me.lblChushoKikaiShutokuNo3.Size = New System.Drawing.Size(20, 48)
        Me.lblChushoKikaiShutokuNo3.TabIndex = 0
        Me.lblChushoKikaiShutokuNo3.Text = "③"
        '
        'lblChushoKikaiShutokuNo2
        '
        Appearance5.TextHAlignAsString = "Center"
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuNo2.Appearance = Appearance5
        Me.lblChushoKikaiShutokuNo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuNo2.Location = New System.Drawing.Point(525, 45)
        Me.lblChushoKikaiShutokuNo2.Name = "lblChushoKikaiShutokuNo2"
        Me.lblChushoKikaiShutokuNo2.Size = New System.Drawing.Size(20, 28)
        Me.lblChushoKikaiShutokuNo2.TabIndex = 0
        Me.lblChushoKikaiShutokuNo2.Text = "②"
        '
        'lblChushoKikaiShutokuNo1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblChushoKikaiShutokuNo1.Appearance = Appearance6
        Me.lblChushoKikaiShutokuNo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChushoKikaiShutokuNo1.Location = New System.Drawing.Point(525, 6)
        Me.lblChushoKikaiShutokuNo1.Name = "lblChushoKikaiShutokuNo1"
        Me.lblChushoKikaiShutokuNo1.Size = New System.Drawing.Size(20, 32)
        Me.lblChushoKikaiShutokuNo1.TabIndex = 0
        Me.lblChushoKikaiShutokuNo1.Text = "①"
        '
        'txtOkinawaKikaishutokuChokaKoseigaku4
        '
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Location = New System.Drawing.Point(691, 227)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Name = "txtOkinawaKikaishutokuChokaKoseigaku4"
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.TabIndex = 26
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuChokaKoseigaku4.Value = Nothing
        '
        'txtOkinawaKikaishutokuTokiKojoKanogaku4
        '
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Location = New System.Drawing.Point(551, 227)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Name = "txtOkinawaKikaishutokuTokiKojoKanogaku4"
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.TabIndex = 25
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku4.Value = Nothing
        '
        'txtOkinawaKikaishutokuChokaKoseigaku3
        '
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Location = New System.Drawing.Point(691, 195)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Name = "txtOkinawaKikaishutokuChokaKoseigaku3"
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.TabIndex = 22
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuChokaKoseigaku3.Value = Nothing
        '
        'txtOkinawaKikaishutokuTokiKojoKanogaku3
        '
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Location = New System.Drawing.Point(551, 195)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Name = "txtOkinawaKikaishutokuTokiKojoKanogaku3"
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.TabIndex = 21
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku3.Value = Nothing
        '
        'txtOkinawaKikaishutokuChokaKoseigaku2
        '
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Location = New System.Drawing.Point(691, 163)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Name = "txtOkinawaKikaishutokuChokaKoseigaku2"
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.TabIndex = 18
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuChokaKoseigaku2.Value = Nothing
        '
        'txtOkinawaKikaishutokuTokiKojoKanogaku2
        '
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Location = New System.Drawing.Point(551, 163)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Name = "txtOkinawaKikaishutokuTokiKojoKanogaku2"
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.TabIndex = 17
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku2.Value = Nothing
        '
        'txtOkinawaKikaishutokuChokaKoseigaku1
        '
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Location = New System.Drawing.Point(691, 130)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Name = "txtOkinawaKikaishutokuChokaKoseigaku1"
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.TabIndex = 14
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuChokaKoseigaku1.Value = Nothing
        '
        'txtOkinawaKikaishutokuTokiKojoKanogaku1
        '
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Location = New System.Drawing.Point(551, 130)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Name = "txtOkinawaKikaishutokuTokiKojoKanogaku1"
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.TabIndex = 13
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtOkinawaKikaishutokuTokiKojoKanogaku1.Value = Nothing
        '
        'JalnorexLine69
        '
        Me.JalnorexLine69.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine69.Location = New System.Drawing.Point(255, 331)
        Me.JalnorexLine69.Name = "JalnorexLine69"
        Me.JalnorexLine69.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine69.TabIndex = 0
        Me.JalnorexLine69.TabStop = False
        '
        'JalnorexLine66
        '
        Me.JalnorexLine66.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine66.Location = New System.Drawing.Point(255, 255)
        Me.JalnorexLine66.Name = "JalnorexLine66"
        Me.JalnorexLine66.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine66.TabIndex = 0
        Me.JalnorexLine66.TabStop = False
        '
        'txtOkinawaKikaishutokuJigyonendoFrom4
        '
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Location = New System.Drawing.Point(262, 226)
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Name = "txtOkinawaKikaishutokuJigyonendoFrom4"
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.TabIndex = 23
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom4.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoFrom3
        '
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Location = New System.Drawing.Point(262, 195)
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Name = "txtOkinawaKikaishutokuJigyonendoFrom3"
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.TabIndex = 19
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom3.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoFrom2
        '
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Location = New System.Drawing.Point(262, 162)
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Name = "txtOkinawaKikaishutokuJigyonendoFrom2"
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.TabIndex = 15
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom2.Year = 0
        '
        'txtOkinawaKikaishutokuJigyonendoFrom1
        '
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.BackColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(226, Byte), Integer))
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.ButtonWidth = 10
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Day = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.DefaultValue = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Era = "令和"
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.EraNumber = 5
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.EraRangeDate = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.EraSetting = True
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Location = New System.Drawing.Point(262, 129)
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Month = 0
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Name = "txtOkinawaKikaishutokuJigyonendoFrom1"
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Size = New System.Drawing.Size(114, 23)
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.TabIndex = 11
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Value = New Date(CType(0, Long))
        Me.txtOkinawaKikaishutokuJigyonendoFrom1.Year = 0
        '
        'JalnorexLine48
        '
        Me.JalnorexLine48.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine48.Location = New System.Drawing.Point(255, 192)
        Me.JalnorexLine48.Name = "JalnorexLine48"
        Me.JalnorexLine48.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine48.TabIndex = 0
        Me.JalnorexLine48.TabStop = False
        '
        'JalnorexLine43
        '
        Me.JalnorexLine43.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine43.Location = New System.Drawing.Point(2, 299)
        Me.JalnorexLine43.Name = "JalnorexLine43"
        Me.JalnorexLine43.Size = New System.Drawing.Size(820, 1)
        Me.JalnorexLine43.TabIndex = 0
        Me.JalnorexLine43.TabStop = False
        '
        'JalnorexLine44
        '
        Me.JalnorexLine44.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine44.Location = New System.Drawing.Point(255, 223)
        Me.JalnorexLine44.Name = "JalnorexLine44"
        Me.JalnorexLine44.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine44.TabIndex = 0
        Me.JalnorexLine44.TabStop = False
        '
        'JalnorexLine41
        '
        Me.JalnorexLine41.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine41.Location = New System.Drawing.Point(255, 158)
        Me.JalnorexLine41.Name = "JalnorexLine41"
        Me.JalnorexLine41.Size = New System.Drawing.Size(567, 1)
        Me.JalnorexLine41.TabIndex = 0
        Me.JalnorexLine41.TabStop = False
        '
        'lblYen2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblYen2.Appearance = Appearance7
        Me.lblYen2.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblYen2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYen2.Location = New System.Drawing.Point(804, -1)
        Me.lblYen2.Name = "lblYen2"
        Me.lblYen2.Size = New System.Drawing.Size(18, 18)
        Me.lblYen2.TabIndex = 0
        Me.lblYen2.Text = "円"

    End Sub


End Class
