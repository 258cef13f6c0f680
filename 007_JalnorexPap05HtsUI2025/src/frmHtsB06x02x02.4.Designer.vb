Partial Public Class frmHtsB06x02x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase

    '''/********************************************************************************************************/
    ''' <summary>
    ''' コンポーネント パート3 初期化
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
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
        '
        'txtNofuKojoForeignHojinZeiTotal
        '
        Me.txtNofuKojoForeignHojinZeiTotal.Value = Nothing
        '
        'lblNofuKojoForeignHojinZeiTotal4
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblNofuKojoForeignHojinZeiTotal4.Appearance = Appearance1
        Me.lblNofuKojoForeignHojinZeiTotal4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeiTotal4.JustifyPaddingLeft = 1
        Me.lblNofuKojoForeignHojinZeiTotal4.JustifyPaddingRight = 1
        Me.lblNofuKojoForeignHojinZeiTotal4.Location = New System.Drawing.Point(27, 560)
        Me.lblNofuKojoForeignHojinZeiTotal4.Name = "lblNofuKojoForeignHojinZeiTotal4"
        Me.lblNofuKojoForeignHojinZeiTotal4.Size = New System.Drawing.Size(213, 16)
        Me.lblNofuKojoForeignHojinZeiTotal4.TabIndex = 891
        Me.lblNofuKojoForeignHojinZeiTotal4.Text = "(1)+(2)+(6)"
        '
        'lblNofuKojoForeignHojinZeiTotal2
        '
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblNofuKojoForeignHojinZeiTotal2.Appearance = Appearance2
        Me.lblNofuKojoForeignHojinZeiTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeiTotal2.JustifyFull = True
        Me.lblNofuKojoForeignHojinZeiTotal2.JustifyPaddingLeft = 1
        Me.lblNofuKojoForeignHojinZeiTotal2.JustifyPaddingRight = 1
        Me.lblNofuKojoForeignHojinZeiTotal2.Location = New System.Drawing.Point(30, 542)
        Me.lblNofuKojoForeignHojinZeiTotal2.Name = "lblNofuKojoForeignHojinZeiTotal2"
        Me.lblNofuKojoForeignHojinZeiTotal2.Size = New System.Drawing.Size(207, 15)
        Me.lblNofuKojoForeignHojinZeiTotal2.TabIndex = 888
        Me.lblNofuKojoForeignHojinZeiTotal2.Text = "法人税額計"
        '
        'lblNofuKojoForeignHojinZeiTotal1
        '
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblNofuKojoForeignHojinZeiTotal1.Appearance = Appearance3
        Me.lblNofuKojoForeignHojinZeiTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuKojoForeignHojinZeiTotal1.JustifyFull = True
        Me.lblNofuKojoForeignHojinZeiTotal1.JustifyPaddingLeft = 1
        Me.lblNofuKojoForeignHojinZeiTotal1.JustifyPaddingRight = 1
        Me.lblNofuKojoForeignHojinZeiTotal1.Location = New System.Drawing.Point(30, 523)
        Me.lblNofuKojoForeignHojinZeiTotal1.Name = "lblNofuKojoForeignHojinZeiTotal1"
        Me.lblNofuKojoForeignHojinZeiTotal1.Size = New System.Drawing.Size(207, 15)
        Me.lblNofuKojoForeignHojinZeiTotal1.TabIndex = 887
        Me.lblNofuKojoForeignHojinZeiTotal1.Text = "納付した控除対象外国"
        '
        'txtSpecialKojoForeignHojinZei
        '
        Me.txtSpecialKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtSpecialKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtSpecialKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialKojoForeignHojinZei.Location = New System.Drawing.Point(271, 449)
        Me.txtSpecialKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialKojoForeignHojinZei.Name = "txtSpecialKojoForeignHojinZei"
        Me.txtSpecialKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtSpecialKojoForeignHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtSpecialKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialKojoForeignHojinZei.TabIndex = 15
        Me.txtSpecialKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialKojoForeignHojinZei.Value = Nothing
        '
        'lblSpecialKojoForeignHojinZei2
        '
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblSpecialKojoForeignHojinZei2.Appearance = Appearance4
        Me.lblSpecialKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKojoForeignHojinZei2.JustifyFull = True
        Me.lblSpecialKojoForeignHojinZei2.JustifyPaddingLeft = 1
        Me.lblSpecialKojoForeignHojinZei2.JustifyPaddingRight = 1
        Me.lblSpecialKojoForeignHojinZei2.Location = New System.Drawing.Point(29, 463)
        Me.lblSpecialKojoForeignHojinZei2.Name = "lblSpecialKojoForeignHojinZei2"
        Me.lblSpecialKojoForeignHojinZei2.Size = New System.Drawing.Size(211, 16)
        Me.lblSpecialKojoForeignHojinZei2.TabIndex = 884
        Me.lblSpecialKojoForeignHojinZei2.Text = "控除対象外国法人税額"
        '
        'lblSpecialKojoForeignHojinZei1
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblSpecialKojoForeignHojinZei1.Appearance = Appearance5
        Me.lblSpecialKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialKojoForeignHojinZei1.JustifyFull = True
        Me.lblSpecialKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblSpecialKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblSpecialKojoForeignHojinZei1.Location = New System.Drawing.Point(29, 443)
        Me.lblSpecialKojoForeignHojinZei1.Name = "lblSpecialKojoForeignHojinZei1"
        Me.lblSpecialKojoForeignHojinZei1.Size = New System.Drawing.Size(211, 16)
        Me.lblSpecialKojoForeignHojinZei1.TabIndex = 883
        Me.lblSpecialKojoForeignHojinZei1.Text = "外国関係会社に係る"
        '
        'txtTokiNofu1
        '
        Me.txtTokiNofu1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiNofu1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiNofu1.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtTokiNofu1.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtTokiNofu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiNofu1.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiNofu1.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiNofu1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiNofu1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiNofu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiNofu1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiNofu1.Location = New System.Drawing.Point(271, 365)
        Me.txtTokiNofu1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiNofu1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiNofu1.Name = "txtTokiNofu1"
        Me.txtTokiNofu1.ReadOnly = True
        Me.txtTokiNofu1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtTokiNofu1.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiNofu1.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiNofu1.TabIndex = 12
        Me.txtTokiNofu1.TabStop = False
        Me.txtTokiNofu1.Value = Nothing
        '
        'lblTokiNofu1_2
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblTokiNofu1_2.Appearance = Appearance6
        Me.lblTokiNofu1_2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNofu1_2.JustifyPaddingLeft = 1
        Me.lblTokiNofu1_2.JustifyPaddingRight = 1
        Me.lblTokiNofu1_2.Location = New System.Drawing.Point(28, 381)
        Me.lblTokiNofu1_2.Name = "lblTokiNofu1_2"
        Me.lblTokiNofu1_2.Size = New System.Drawing.Size(212, 15)
        Me.lblTokiNofu1_2.TabIndex = 881
        Me.lblTokiNofu1_2.Text = "(1)+(2)+(3)+(4)"
        '
        'lblTokiNofu1_1
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblTokiNofu1_1.Appearance = Appearance7
        Me.lblTokiNofu1_1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiNofu1_1.JustifyPaddingLeft = 1
        Me.lblTokiNofu1_1.JustifyPaddingRight = 1
        Me.lblTokiNofu1_1.Location = New System.Drawing.Point(28, 350)
        Me.lblTokiNofu1_1.Name = "lblTokiNofu1_1"
        Me.lblTokiNofu1_1.Size = New System.Drawing.Size(212, 25)
        Me.lblTokiNofu1_1.TabIndex = 880
        Me.lblTokiNofu1_1.Text = "計"
        '
        'lblMinashiKojoForeignHojinZei1
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblMinashiKojoForeignHojinZei1.Appearance = Appearance8
        Me.lblMinashiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiKojoForeignHojinZei1.JustifyFull = True
        Me.lblMinashiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblMinashiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblMinashiKojoForeignHojinZei1.Location = New System.Drawing.Point(52, 210)
        Me.lblMinashiKojoForeignHojinZei1.Name = "lblMinashiKojoForeignHojinZei1"
        Me.lblMinashiKojoForeignHojinZei1.Size = New System.Drawing.Size(187, 16)
        Me.lblMinashiKojoForeignHojinZei1.TabIndex = 876
        Me.lblMinashiKojoForeignHojinZei1.Text = "控除対象外国法人税額"
        '
        'txtMinashiRishiKojoForeignHojinZei
        '
        Me.txtMinashiRishiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtMinashiRishiKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtMinashiRishiKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtMinashiRishiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiRishiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiRishiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMinashiRishiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtMinashiRishiKojoForeignHojinZei.Location = New System.Drawing.Point(271, 289)
        Me.txtMinashiRishiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtMinashiRishiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtMinashiRishiKojoForeignHojinZei.Name = "txtMinashiRishiKojoForeignHojinZei"
        Me.txtMinashiRishiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtMinashiRishiKojoForeignHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtMinashiRishiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtMinashiRishiKojoForeignHojinZei.TabIndex = 9
        Me.txtMinashiRishiKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtMinashiRishiKojoForeignHojinZei.Value = Nothing
        '
        'lblMinashiRishiKojoForeignHojinZei2
        '
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblMinashiRishiKojoForeignHojinZei2.Appearance = Appearance9
        Me.lblMinashiRishiKojoForeignHojinZei2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiRishiKojoForeignHojinZei2.JustifyFull = True
        Me.lblMinashiRishiKojoForeignHojinZei2.JustifyPaddingLeft = 1
        Me.lblMinashiRishiKojoForeignHojinZei2.JustifyPaddingRight = 1
        Me.lblMinashiRishiKojoForeignHojinZei2.Location = New System.Drawing.Point(53, 293)
        Me.lblMinashiRishiKojoForeignHojinZei2.Name = "lblMinashiRishiKojoForeignHojinZei2"
        Me.lblMinashiRishiKojoForeignHojinZei2.Size = New System.Drawing.Size(187, 16)
        Me.lblMinashiRishiKojoForeignHojinZei2.TabIndex = 873
        Me.lblMinashiRishiKojoForeignHojinZei2.Text = "外国法人税額"
        '
        'lblMinashiRishiKojoForeignHojinZei1
        '
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblMinashiRishiKojoForeignHojinZei1.Appearance = Appearance10
        Me.lblMinashiRishiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiRishiKojoForeignHojinZei1.JustifyFull = True
        Me.lblMinashiRishiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblMinashiRishiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblMinashiRishiKojoForeignHojinZei1.Location = New System.Drawing.Point(53, 274)
        Me.lblMinashiRishiKojoForeignHojinZei1.Name = "lblMinashiRishiKojoForeignHojinZei1"
        Me.lblMinashiRishiKojoForeignHojinZei1.Size = New System.Drawing.Size(187, 16)
        Me.lblMinashiRishiKojoForeignHojinZei1.TabIndex = 872
        Me.lblMinashiRishiKojoForeignHojinZei1.Text = "利子等に係る控除対象"
        '
        'txtNofuRishiKojoForeignHojinZei
        '
        Me.txtNofuRishiKojoForeignHojinZei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNofuRishiKojoForeignHojinZei.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtNofuRishiKojoForeignHojinZei.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtNofuRishiKojoForeignHojinZei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuRishiKojoForeignHojinZei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuRishiKojoForeignHojinZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNofuRishiKojoForeignHojinZei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtNofuRishiKojoForeignHojinZei.Location = New System.Drawing.Point(271, 121)
        Me.txtNofuRishiKojoForeignHojinZei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNofuRishiKojoForeignHojinZei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNofuRishiKojoForeignHojinZei.Name = "txtNofuRishiKojoForeignHojinZei"
        Me.txtNofuRishiKojoForeignHojinZei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtNofuRishiKojoForeignHojinZei.Size = New System.Drawing.Size(137, 21)
        Me.txtNofuRishiKojoForeignHojinZei.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtNofuRishiKojoForeignHojinZei.TabIndex = 3
        Me.txtNofuRishiKojoForeignHojinZei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtNofuRishiKojoForeignHojinZei.Value = Nothing
        '
        'lblNofuRishiKojoForeignHojinZei1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblNofuRishiKojoForeignHojinZei1.Appearance = Appearance11
        Me.lblNofuRishiKojoForeignHojinZei1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNofuRishiKojoForeignHojinZei1.JustifyFull = True
        Me.lblNofuRishiKojoForeignHojinZei1.JustifyPaddingLeft = 1
        Me.lblNofuRishiKojoForeignHojinZei1.JustifyPaddingRight = 1
        Me.lblNofuRishiKojoForeignHojinZei1.Location = New System.Drawing.Point(53, 108)
        Me.lblNofuRishiKojoForeignHojinZei1.Name = "lblNofuRishiKojoForeignHojinZei1"
        Me.lblNofuRishiKojoForeignHojinZei1.Size = New System.Drawing.Size(187, 15)
        Me.lblNofuRishiKojoForeignHojinZei1.TabIndex = 864
        Me.lblNofuRishiKojoForeignHojinZei1.Text = "利子等に係る控除対象"
        '
        'lblMinashiNofu
        '
        Me.lblMinashiNofu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMinashiNofu.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblMinashiNofu.IsVertical = True
        Me.lblMinashiNofu.Location = New System.Drawing.Point(24, 188)
        Me.lblMinashiNofu.Name = "lblMinashiNofu"
        Me.lblMinashiNofu.Size = New System.Drawing.Size(25, 140)
        Me.lblMinashiNofu.TabIndex = 863
        Me.lblMinashiNofu.TabStop = False
        Me.lblMinashiNofu.Text = "み な し 納 付 分"
        Me.lblMinashiNofu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine26
        '
        Me.JalnorexLine26.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine26.Location = New System.Drawing.Point(26, 673)
        Me.JalnorexLine26.Name = "JalnorexLine26"
        Me.JalnorexLine26.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine26.TabIndex = 862
        Me.JalnorexLine26.TabStop = False
        '
        'JalnorexLine24
        '
        Me.JalnorexLine24.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine24.Location = New System.Drawing.Point(26, 590)
        Me.JalnorexLine24.Name = "JalnorexLine24"
        Me.JalnorexLine24.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine24.TabIndex = 860
        Me.JalnorexLine24.TabStop = False
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(26, 507)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine23.TabIndex = 859
        Me.JalnorexLine23.TabStop = False
        '
        'JalnorexLine22
        '
        Me.JalnorexLine22.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine22.Location = New System.Drawing.Point(26, 410)
        Me.JalnorexLine22.Name = "JalnorexLine22"
        Me.JalnorexLine22.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine22.TabIndex = 858
        Me.JalnorexLine22.TabStop = False
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(26, 341)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine21.TabIndex = 857
        Me.JalnorexLine21.TabStop = False
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(49, 258)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(364, 1)
        Me.JalnorexLine20.TabIndex = 856
        Me.JalnorexLine20.TabStop = False
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(26, 175)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(387, 1)
        Me.JalnorexLine19.TabIndex = 855
        Me.JalnorexLine19.TabStop = False
        '
        'lblZenkiGengakuKojoForeignHojinZei2
        '
        Me.lblZenkiGengakuKojoForeignHojinZei2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengakuKojoForeignHojinZei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZenkiGengakuKojoForeignHojinZei2.IsVertical = True
        Me.lblZenkiGengakuKojoForeignHojinZei2.Location = New System.Drawing.Point(434, 335)
        Me.lblZenkiGengakuKojoForeignHojinZei2.Name = "lblZenkiGengakuKojoForeignHojinZei2"
        Me.lblZenkiGengakuKojoForeignHojinZei2.Size = New System.Drawing.Size(20, 306)
        Me.lblZenkiGengakuKojoForeignHojinZei2.TabIndex = 854
        Me.lblZenkiGengakuKojoForeignHojinZei2.TabStop = False
        Me.lblZenkiGengakuKojoForeignHojinZei2.Text = "のうち未充当分"
        Me.lblZenkiGengakuKojoForeignHojinZei2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblZenkiGengakuKojoForeignHojinZei1
        '
        Me.lblZenkiGengakuKojoForeignHojinZei1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengakuKojoForeignHojinZei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lblZenkiGengakuKojoForeignHojinZei1.IsVertical = True
        Me.lblZenkiGengakuKojoForeignHojinZei1.Location = New System.Drawing.Point(411, 304)
        Me.lblZenkiGengakuKojoForeignHojinZei1.Name = "lblZenkiGengakuKojoForeignHojinZei1"
        Me.lblZenkiGengakuKojoForeignHojinZei1.Size = New System.Drawing.Size(25, 374)
        Me.lblZenkiGengakuKojoForeignHojinZei1.TabIndex = 853
        Me.lblZenkiGengakuKojoForeignHojinZei1.TabStop = False
        Me.lblZenkiGengakuKojoForeignHojinZei1.Text = "前期までに減額された控除対象外国法人税額"
        Me.lblZenkiGengakuKojoForeignHojinZei1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'JalnorexLine18
        '
        Me.JalnorexLine18.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine18.Location = New System.Drawing.Point(2, 836)
        Me.JalnorexLine18.Name = "JalnorexLine18"
        Me.JalnorexLine18.Size = New System.Drawing.Size(821, 1)
        Me.JalnorexLine18.TabIndex = 852
        Me.JalnorexLine18.TabStop = False
        '
        'txtTokiZenkiGengakuTotal
        '
        Me.txtTokiZenkiGengakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZenkiGengakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTokiZenkiGengakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtTokiZenkiGengakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtTokiZenkiGengakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtTokiZenkiGengakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtTokiZenkiGengakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtTokiZenkiGengakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZenkiGengakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZenkiGengakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTokiZenkiGengakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtTokiZenkiGengakuTotal.Location = New System.Drawing.Point(678, 713)
        Me.txtTokiZenkiGengakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtTokiZenkiGengakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtTokiZenkiGengakuTotal.Name = "txtTokiZenkiGengakuTotal"
        Me.txtTokiZenkiGengakuTotal.ReadOnly = True
        Me.txtTokiZenkiGengakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtTokiZenkiGengakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtTokiZenkiGengakuTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtTokiZenkiGengakuTotal.TabIndex = 72
        Me.txtTokiZenkiGengakuTotal.TabStop = False
        Me.txtTokiZenkiGengakuTotal.Value = Nothing
        '
        'lblTokiZenkiGengakuTotal2
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblTokiZenkiGengakuTotal2.Appearance = Appearance12
        Me.lblTokiZenkiGengakuTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZenkiGengakuTotal2.JustifyPaddingLeft = 1
        Me.lblTokiZenkiGengakuTotal2.JustifyPaddingRight = 1
        Me.lblTokiZenkiGengakuTotal2.Location = New System.Drawing.Point(414, 727)
        Me.lblTokiZenkiGengakuTotal2.Name = "lblTokiZenkiGengakuTotal2"
        Me.lblTokiZenkiGengakuTotal2.Size = New System.Drawing.Size(233, 27)
        Me.lblTokiZenkiGengakuTotal2.TabIndex = 850
        Me.lblTokiZenkiGengakuTotal2.Text = "(13)+(18)"
        '
        'lblTokiZenkiGengakuTotal1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblTokiZenkiGengakuTotal1.Appearance = Appearance13
        Me.lblTokiZenkiGengakuTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiZenkiGengakuTotal1.JustifyPaddingLeft = 1
        Me.lblTokiZenkiGengakuTotal1.JustifyPaddingRight = 1
        Me.lblTokiZenkiGengakuTotal1.Location = New System.Drawing.Point(414, 696)
        Me.lblTokiZenkiGengakuTotal1.Name = "lblTokiZenkiGengakuTotal1"
        Me.lblTokiZenkiGengakuTotal1.Size = New System.Drawing.Size(233, 25)
        Me.lblTokiZenkiGengakuTotal1.TabIndex = 849
        Me.lblTokiZenkiGengakuTotal1.Text = "合             計"
        '
        'txtZenkiGengakuTotal
        '
        Me.txtZenkiGengakuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiGengakuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiGengakuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtZenkiGengakuTotal.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtZenkiGengakuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtZenkiGengakuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtZenkiGengakuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtZenkiGengakuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiGengakuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengakuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengakuTotal.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtZenkiGengakuTotal.Location = New System.Drawing.Point(678, 635)
        Me.txtZenkiGengakuTotal.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtZenkiGengakuTotal.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtZenkiGengakuTotal.Name = "txtZenkiGengakuTotal"
        Me.txtZenkiGengakuTotal.ReadOnly = True
        Me.txtZenkiGengakuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), GrapeCity.Win.Input.KeyActions.GotoNext, GrapeCity.Win.Input.KeyActions.GotoPrevious})
        Me.txtZenkiGengakuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtZenkiGengakuTotal.Spin = New GrapeCity.Win.Input.Spin(GrapeCity.Win.Input.ButtonPosition.None, 1, True, True, GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengakuTotal.TabIndex = 69
        Me.txtZenkiGengakuTotal.TabStop = False
        Me.txtZenkiGengakuTotal.Value = Nothing
        '
        'lblZenkiGengakuTotal2
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblZenkiGengakuTotal2.Appearance = Appearance14
        Me.lblZenkiGengakuTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengakuTotal2.JustifyPaddingLeft = 1
        Me.lblZenkiGengakuTotal2.JustifyPaddingRight = 1
        Me.lblZenkiGengakuTotal2.Location = New System.Drawing.Point(458, 651)
        Me.lblZenkiGengakuTotal2.Name = "lblZenkiGengakuTotal2"
        Me.lblZenkiGengakuTotal2.Size = New System.Drawing.Size(189, 15)
        Me.lblZenkiGengakuTotal2.TabIndex = 847
        Me.lblZenkiGengakuTotal2.Text = "(14)+(15)+(16)+(17)"
        '
        'lblZenkiGengakuTotal1
        '
        Appearance15.TextHAlignAsString = "Center"
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblZenkiGengakuTotal1.Appearance = Appearance15
        Me.lblZenkiGengakuTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZenkiGengakuTotal1.JustifyPaddingLeft = 1
        Me.lblZenkiGengakuTotal1.JustifyPaddingRight = 1
        Me.lblZenkiGengakuTotal1.Location = New System.Drawing.Point(458, 620)
        Me.lblZenkiGengakuTotal1.Name = "lblZenkiGengakuTotal1"
        Me.lblZenkiGengakuTotal1.Size = New System.Drawing.Size(189, 25)
        Me.lblZenkiGengakuTotal1.TabIndex = 846
        Me.lblZenkiGengakuTotal1.Text = "計"
        '
        'JalnorexLine17
        '
        Me.JalnorexLine17.LineType = Jalnorex.Pap05.Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine17.Location = New System.Drawing.Point(413, 684)
        Me.JalnorexLine17.Name = "JalnorexLine17"
        Me.JalnorexLine17.Size = New System.Drawing.Size(410, 1)
        Me.JalnorexLine17.TabIndex = 845
        Me.JalnorexLine17.TabStop = False
        '
        'txtZenkiGengaku4Ki
        '
        Me.txtZenkiGengaku4Ki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZenkiGengaku4Ki.ClearAction = GrapeCity.Win.Input.ClearAction.Nothing
        Me.txtZenkiGengaku4Ki.ControlEffect = GrapeCity.Win.Input.ControlEffect.FourD
        Me.txtZenkiGengaku4Ki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku4Ki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.None, False, GrapeCity.Win.Input.Visibility.Auto, System.Windows.Forms.FlatStyle.System)
        Me.txtZenkiGengaku4Ki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZenkiGengaku4Ki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtZenkiGengaku4Ki.Location = New System.Drawing.Point(678, 560)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
