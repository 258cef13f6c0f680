Option Strict Off
Option Explicit On

Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Framework.UI.UserControls
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Hts.Data2025
Imports Jalnorex.Pap05.Gsk.Data

Partial Public Class frmHtsB16x10
    Inherits frmHtsTreePageBase

#Region " Windows Form Designer generated code "

    '''<summary>
    '''InitializeComponent メソッドは、Windows フォーム デザイナをサポートするために必要です
    '''このメソッドの内容をコード エディタで変更しないでください
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim Appearance11 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance12 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance13 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance14 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance15 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance16 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim Appearance17 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        '
        '''''lblSonkinChokaNinyogaku2
        '
        Me.lblSonkinChokaNinyogaku2.Size = New System.Drawing.Size(120, 16)
        Me.lblSonkinChokaNinyogaku2.TabIndex = 1580
        Me.lblSonkinChokaNinyogaku2.Text = "((4)と(6)のうち少ない金額)"
        '
        '''''lblSonkinChokaNinyogaku1
        '
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblSonkinChokaNinyogaku1.Appearance = Appearance11
        Me.lblSonkinChokaNinyogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinChokaNinyogaku1.JustifyFull = True
        Me.lblSonkinChokaNinyogaku1.Location = New System.Drawing.Point(25, 467)
        Me.lblSonkinChokaNinyogaku1.Name = "lblSonkinChokaNinyogaku1"
        Me.lblSonkinChokaNinyogaku1.Size = New System.Drawing.Size(120, 16)
        Me.lblSonkinChokaNinyogaku1.TabIndex = 1579
        Me.lblSonkinChokaNinyogaku1.Text = "同上のうち当期損金認容額"
        '
        '''''lblSonkinChokaZenkiKurikoshigaku
        '
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblSonkinChokaZenkiKurikoshigaku.Appearance = Appearance12
        Me.lblSonkinChokaZenkiKurikoshigaku.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSonkinChokaZenkiKurikoshigaku.JustifyFull = True
        Me.lblSonkinChokaZenkiKurikoshigaku.Location = New System.Drawing.Point(25, 408)
        Me.lblSonkinChokaZenkiKurikoshigaku.Name = "lblSonkinChokaZenkiKurikoshigaku"
        Me.lblSonkinChokaZenkiKurikoshigaku.Size = New System.Drawing.Size(120, 16)
        Me.lblSonkinChokaZenkiKurikoshigaku.TabIndex = 1577
        Me.lblSonkinChokaZenkiKurikoshigaku.Text = "前期からの繰越額"
        '
        '''''lblSashihikiSonkinSanyuChokagaku2
        '
        Appearance13.TextVAlignAsString = "Middle"
        Me.lblSashihikiSonkinSanyuChokagaku2.Appearance = Appearance13
        Me.lblSashihikiSonkinSanyuChokagaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSonkinSanyuChokagaku2.JustifyFull = True
        Me.lblSashihikiSonkinSanyuChokagaku2.Location = New System.Drawing.Point(44, 354)
        Me.lblSashihikiSonkinSanyuChokagaku2.Name = "lblSashihikiSonkinSanyuChokagaku2"
        Me.lblSashihikiSonkinSanyuChokagaku2.Size = New System.Drawing.Size(80, 16)
        Me.lblSashihikiSonkinSanyuChokagaku2.TabIndex = 1576
        Me.lblSashihikiSonkinSanyuChokagaku2.Text = "(3)-(2)"
        '
        '''''lblSashihikiSonkinSanyuChokagaku1
        '
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblSashihikiSonkinSanyuChokagaku1.Appearance = Appearance14
        Me.lblSashihikiSonkinSanyuChokagaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSashihikiSonkinSanyuChokagaku1.JustifyFull = True
        Me.lblSashihikiSonkinSanyuChokagaku1.Location = New System.Drawing.Point(25, 339)
        Me.lblSashihikiSonkinSanyuChokagaku1.Name = "lblSashihikiSonkinSanyuChokagaku1"
        Me.lblSashihikiSonkinSanyuChokagaku1.Size = New System.Drawing.Size(120, 16)
        Me.lblSashihikiSonkinSanyuChokagaku1.TabIndex = 1575
        Me.lblSashihikiSonkinSanyuChokagaku1.Text = "損金算入限度超過額"
        '
        '''''lblTokiSonkinSanyuGendogaku2
        '
        Appearance15.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinSanyuGendogaku2.Appearance = Appearance15
        Me.lblTokiSonkinSanyuGendogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinSanyuGendogaku2.JustifyFull = True
        Me.lblTokiSonkinSanyuGendogaku2.JustifyPaddingLeft = 1
        Me.lblTokiSonkinSanyuGendogaku2.JustifyPaddingRight = 1
        Me.lblTokiSonkinSanyuGendogaku2.Location = New System.Drawing.Point(9, 136)
        Me.lblTokiSonkinSanyuGendogaku2.Name = "lblTokiSonkinSanyuGendogaku2"
        Me.lblTokiSonkinSanyuGendogaku2.Size = New System.Drawing.Size(114, 16)
        Me.lblTokiSonkinSanyuGendogaku2.TabIndex = 1568
        Me.lblTokiSonkinSanyuGendogaku2.Text = "(1)×当期の月数　/　60"
        '
        '''''lblTokiSonkinSanyuGendogaku3
        '
        Appearance16.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinSanyuGendogaku3.Appearance = Appearance16
        Me.lblTokiSonkinSanyuGendogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinSanyuGendogaku3.JustifyFull = True
        Me.lblTokiSonkinSanyuGendogaku3.JustifyPaddingLeft = 1
        Me.lblTokiSonkinSanyuGendogaku3.JustifyPaddingRight = 1
        Me.lblTokiSonkinSanyuGendogaku3.Location = New System.Drawing.Point(9, 152)
        Me.lblTokiSonkinSanyuGendogaku3.Name = "lblTokiSonkinSanyuGendogaku3"
        Me.lblTokiSonkinSanyuGendogaku3.Size = New System.Drawing.Size(72, 16)
        Me.lblTokiSonkinSanyuGendogaku3.TabIndex = 1567
        Me.lblTokiSonkinSanyuGendogaku3.Text = "当期発生分："
        '
        '''''lblTokiSonkinSanyuGendogaku1
        '
        Appearance17.TextVAlignAsString = "Middle"
        Me.lblTokiSonkinSanyuGendogaku1.Appearance = Appearance17
        Me.lblTokiSonkinSanyuGendogaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokiSonkinSanyuGendogaku1.JustifyFull = True
        Me.lblTokiSonkinSanyuGendogaku1.JustifyPaddingLeft = 1
        Me.lblTokiSonkinSanyuGendogaku1.JustifyPaddingRight = 1
        Me.lblTokiSonkinSanyuGendogaku1.Location = New System.Drawing.Point(9, 120)
        Me.lblTokiSonkinSanyuGendogaku1.Name = "lblTokiSonkinSanyuGendogaku1"
        Me.lblTokiSonkinSanyuGendogaku1.Size = New System.Drawing.Size(128, 16)
        Me.lblTokiSonkinSanyuGendogaku1.TabIndex = 1566
        Me.lblTokiSonkinSanyuGendogaku1.Text = "当期の損金算入限度額"
        '
        '''''txtSonkinChokaYokukiKurikoshigaku6
        '
        Me.txtSonkinChokaYokukiKurikoshigaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku6.Location = New System.Drawing.Point(719, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku6.Name = "txtSonkinChokaYokukiKurikoshigaku6"
        Me.txtSonkinChokaYokukiKurikoshigaku6.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku6.TabIndex = 61
        Me.txtSonkinChokaYokukiKurikoshigaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku6.Value = Nothing
        '
        '''''txtSonkinChokaYokukiKurikoshigaku5
        '
        Me.txtSonkinChokaYokukiKurikoshigaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku5.Location = New System.Drawing.Point(608, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku5.Name = "txtSonkinChokaYokukiKurikoshigaku5"
        Me.txtSonkinChokaYokukiKurikoshigaku5.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku5.TabIndex = 53
        Me.txtSonkinChokaYokukiKurikoshigaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku5.Value = Nothing
        '
        '''''txtSonkinChokaYokukiKurikoshigaku4
        '
        Me.txtSonkinChokaYokukiKurikoshigaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku4.Location = New System.Drawing.Point(497, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku4.Name = "txtSonkinChokaYokukiKurikoshigaku4"
        Me.txtSonkinChokaYokukiKurikoshigaku4.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku4.TabIndex = 42
        Me.txtSonkinChokaYokukiKurikoshigaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku4.Value = Nothing
        '
        '''''txtSonkinChokaYokukiKurikoshigaku2
        '
        Me.txtSonkinChokaYokukiKurikoshigaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku2.Location = New System.Drawing.Point(275, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku2.Name = "txtSonkinChokaYokukiKurikoshigaku2"
        Me.txtSonkinChokaYokukiKurikoshigaku2.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku2.TabIndex = 20
        Me.txtSonkinChokaYokukiKurikoshigaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku2.Value = Nothing
        '
        '''''txtSonkinChokaYokukiKurikoshigaku3
        '
        Me.txtSonkinChokaYokukiKurikoshigaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku3.Location = New System.Drawing.Point(386, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku3.Name = "txtSonkinChokaYokukiKurikoshigaku3"
        Me.txtSonkinChokaYokukiKurikoshigaku3.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku3.TabIndex = 31
        Me.txtSonkinChokaYokukiKurikoshigaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku3.Value = Nothing
        '
        '''''txtSonkinChokaYokukiKurikoshigaku1
        '
        Me.txtSonkinChokaYokukiKurikoshigaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaYokukiKurikoshigaku1.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku1.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaYokukiKurikoshigaku1.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku1.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaYokukiKurikoshigaku1.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaYokukiKurikoshigaku1.Location = New System.Drawing.Point(164, 536)
        Me.txtSonkinChokaYokukiKurikoshigaku1.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaYokukiKurikoshigaku1.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaYokukiKurikoshigaku1.Name = "txtSonkinChokaYokukiKurikoshigaku1"
        Me.txtSonkinChokaYokukiKurikoshigaku1.ReadOnly = True
        Me.txtSonkinChokaYokukiKurikoshigaku1.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaYokukiKurikoshigaku1.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaYokukiKurikoshigaku1.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaYokukiKurikoshigaku1.TabIndex = 9
        Me.txtSonkinChokaYokukiKurikoshigaku1.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaYokukiKurikoshigaku1.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku6
        '
        Me.txtSonkinChokaNinyogaku6.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaNinyogaku6.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku6.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaNinyogaku6.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku6.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku6.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku6.Location = New System.Drawing.Point(719, 472)
        Me.txtSonkinChokaNinyogaku6.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku6.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku6.Name = "txtSonkinChokaNinyogaku6"
        Me.txtSonkinChokaNinyogaku6.ReadOnly = True
        Me.txtSonkinChokaNinyogaku6.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaNinyogaku6.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku6.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku6.TabIndex = 60
        Me.txtSonkinChokaNinyogaku6.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaNinyogaku6.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku5
        '
        Me.txtSonkinChokaNinyogaku5.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaNinyogaku5.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku5.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaNinyogaku5.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku5.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku5.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku5.Location = New System.Drawing.Point(608, 472)
        Me.txtSonkinChokaNinyogaku5.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku5.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku5.Name = "txtSonkinChokaNinyogaku5"
        Me.txtSonkinChokaNinyogaku5.ReadOnly = True
        Me.txtSonkinChokaNinyogaku5.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaNinyogaku5.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku5.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku5.TabIndex = 52
        Me.txtSonkinChokaNinyogaku5.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaNinyogaku5.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku4
        '
        Me.txtSonkinChokaNinyogaku4.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaNinyogaku4.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku4.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaNinyogaku4.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku4.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku4.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku4.Location = New System.Drawing.Point(497, 472)
        Me.txtSonkinChokaNinyogaku4.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku4.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku4.Name = "txtSonkinChokaNinyogaku4"
        Me.txtSonkinChokaNinyogaku4.ReadOnly = True
        Me.txtSonkinChokaNinyogaku4.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaNinyogaku4.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku4.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku4.TabIndex = 41
        Me.txtSonkinChokaNinyogaku4.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaNinyogaku4.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku2
        '
        Me.txtSonkinChokaNinyogaku2.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaNinyogaku2.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku2.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaNinyogaku2.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku2.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku2.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku2.Location = New System.Drawing.Point(275, 472)
        Me.txtSonkinChokaNinyogaku2.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku2.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku2.Name = "txtSonkinChokaNinyogaku2"
        Me.txtSonkinChokaNinyogaku2.ReadOnly = True
        Me.txtSonkinChokaNinyogaku2.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaNinyogaku2.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku2.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku2.TabIndex = 19
        Me.txtSonkinChokaNinyogaku2.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaNinyogaku2.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku3
        '
        Me.txtSonkinChokaNinyogaku3.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.txtSonkinChokaNinyogaku3.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSonkinChokaNinyogaku3.ClearAction = GrapeCity.Win.Input.ClearAction.ToMinimumValue
        Me.txtSonkinChokaNinyogaku3.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku3.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSonkinChokaNinyogaku3.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSonkinChokaNinyogaku3.Location = New System.Drawing.Point(386, 472)
        Me.txtSonkinChokaNinyogaku3.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSonkinChokaNinyogaku3.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSonkinChokaNinyogaku3.Name = "txtSonkinChokaNinyogaku3"
        Me.txtSonkinChokaNinyogaku3.ReadOnly = True
        Me.txtSonkinChokaNinyogaku3.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.ApplyRecommendedValue, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSonkinChokaNinyogaku3.Size = New System.Drawing.Size(104, 22)
        Me.txtSonkinChokaNinyogaku3.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSonkinChokaNinyogaku3.TabIndex = 30
        Me.txtSonkinChokaNinyogaku3.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtSonkinChokaNinyogaku3.Value = Nothing
        '
        '''''txtSonkinChokaNinyogaku1
        '
        Me.txtSonkinChokaNinyogaku1.BackColor = System.Drawing.Color.FromArgb(CType(CType(216, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(248, Byte), Integer))

    End Sub

#End Region

End Class
