Imports Jalnorex.Pap05.Framework.Const
Imports Jalnorex.Pap05.Framework.Core
Imports Jalnorex.Pap05.Framework.Library.Attribute
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Data
Imports Jalnorex.Pap05.Hts.Data2025.Constants
Imports Jalnorex.Pap05.Hts.Data2025.Common
Imports Jalnorex.Pap05.Hts.Data2025.Db.Dao
Imports Jalnorex.Pap05.Hts.Data2025.Db.Entity
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Infragistics.Win
Imports Infragistics.Win.UltraWinTree
Imports Infragistics.Win.UltraWinTree.UltraTree
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class frmHtsB11x01x02
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' コントロール定義を行います。
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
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
        '
        'txtKashidaoreJissekiRitsu
        '
        Me.txtKashidaoreJissekiRitsu.Location = New System.Drawing.Point(718, 627)
        Me.txtKashidaoreJissekiRitsu.MaxValue = New Decimal(New Integer() {99999, 0, 0, 262144})
        Me.txtKashidaoreJissekiRitsu.MinValue = New Decimal(New Integer() {99999, 0, 0, -2147221504})
        Me.txtKashidaoreJissekiRitsu.Name = "txtKashidaoreJissekiRitsu"
        Me.txtKashidaoreJissekiRitsu.ReadOnly = True
        Me.txtKashidaoreJissekiRitsu.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKashidaoreJissekiRitsu.Size = New System.Drawing.Size(71, 21)
        Me.txtKashidaoreJissekiRitsu.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtKashidaoreJissekiRitsu.TabIndex = 18
        Me.txtKashidaoreJissekiRitsu.TabStop = False
        Me.txtKashidaoreJissekiRitsu.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtKashidaoreJissekiRitsu.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtKashidaoreJissekiRitsu.Value = Nothing
        '
        'lblKashidaoreJissekiRitsu3
        '
        Appearance1.TextHAlignAsString = "Center"
        Appearance1.TextVAlignAsString = "Middle"
        Me.lblKashidaoreJissekiRitsu3.Appearance = Appearance1
        Me.lblKashidaoreJissekiRitsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsu3.JustifyPaddingLeft = 1
        Me.lblKashidaoreJissekiRitsu3.JustifyPaddingRight = 1
        Me.lblKashidaoreJissekiRitsu3.Location = New System.Drawing.Point(623, 618)
        Me.lblKashidaoreJissekiRitsu3.Name = "lblKashidaoreJissekiRitsu3"
        Me.lblKashidaoreJissekiRitsu3.Size = New System.Drawing.Size(32, 14)
        Me.lblKashidaoreJissekiRitsu3.TabIndex = 778
        Me.lblKashidaoreJissekiRitsu3.Text = "(14)"
        '
        'JalnorexLine23
        '
        Me.JalnorexLine23.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine23.Location = New System.Drawing.Point(622, 635)
        Me.JalnorexLine23.Name = "JalnorexLine23"
        Me.JalnorexLine23.Size = New System.Drawing.Size(33, 1)
        Me.JalnorexLine23.TabIndex = 777
        Me.JalnorexLine23.TabStop = False
        '
        'lblKashidaoreJissekiRitsu2
        '
        Appearance2.TextHAlignAsString = "Center"
        Appearance2.TextVAlignAsString = "Middle"
        Me.lblKashidaoreJissekiRitsu2.Appearance = Appearance2
        Me.lblKashidaoreJissekiRitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsu2.JustifyPaddingLeft = 5
        Me.lblKashidaoreJissekiRitsu2.JustifyPaddingRight = 5
        Me.lblKashidaoreJissekiRitsu2.Location = New System.Drawing.Point(439, 638)
        Me.lblKashidaoreJissekiRitsu2.Name = "lblKashidaoreJissekiRitsu2"
        Me.lblKashidaoreJissekiRitsu2.Size = New System.Drawing.Size(178, 21)
        Me.lblKashidaoreJissekiRitsu2.TabIndex = 98
        Me.lblKashidaoreJissekiRitsu2.Text = "(小数点以下4位未満切上げ)"
        '
        'lblKashidaoreJissekiRitsu1
        '
        Appearance3.TextHAlignAsString = "Center"
        Appearance3.TextVAlignAsString = "Middle"
        Me.lblKashidaoreJissekiRitsu1.Appearance = Appearance3
        Me.lblKashidaoreJissekiRitsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsu1.JustifyFull = True
        Me.lblKashidaoreJissekiRitsu1.JustifyPaddingLeft = 5
        Me.lblKashidaoreJissekiRitsu1.JustifyPaddingRight = 5
        Me.lblKashidaoreJissekiRitsu1.Location = New System.Drawing.Point(439, 605)
        Me.lblKashidaoreJissekiRitsu1.Name = "lblKashidaoreJissekiRitsu1"
        Me.lblKashidaoreJissekiRitsu1.Size = New System.Drawing.Size(180, 30)
        Me.lblKashidaoreJissekiRitsu1.TabIndex = 97
        Me.lblKashidaoreJissekiRitsu1.Text = "貸倒実績率"
        '
        'lblKashidaoreJissekiRitsuNo
        '
        Appearance4.TextHAlignAsString = "Center"
        Appearance4.TextVAlignAsString = "Middle"
        Me.lblKashidaoreJissekiRitsuNo.Appearance = Appearance4
        Me.lblKashidaoreJissekiRitsuNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKashidaoreJissekiRitsuNo.Location = New System.Drawing.Point(665, 597)
        Me.lblKashidaoreJissekiRitsuNo.Name = "lblKashidaoreJissekiRitsuNo"
        Me.lblKashidaoreJissekiRitsuNo.Size = New System.Drawing.Size(18, 82)
        Me.lblKashidaoreJissekiRitsuNo.TabIndex = 99
        Me.lblKashidaoreJissekiRitsuNo.Text = "15"
        '
        'txtBefore3YearsKashidaoreSonshitsuTsuki
        '
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Format = New GrapeCity.Win.Input.NumberFormat("##", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Location = New System.Drawing.Point(626, 560)
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Name = "txtBefore3YearsKashidaoreSonshitsuTsuki"
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Size = New System.Drawing.Size(23, 19)
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.TabIndex = 16
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsKashidaoreSonshitsuTsuki.Value = Nothing
        '
        'JalnorexLine20
        '
        Me.JalnorexLine20.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine20.Location = New System.Drawing.Point(467, 542)
        Me.JalnorexLine20.Name = "JalnorexLine20"
        Me.JalnorexLine20.Size = New System.Drawing.Size(184, 1)
        Me.JalnorexLine20.TabIndex = 74
        Me.JalnorexLine20.TabStop = False
        '
        'lblBefore3YearsKashidaoreSonshitsuTsukiwari3
        '
        Appearance5.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Appearance = Appearance5
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.JustifyPaddingRight = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Location = New System.Drawing.Point(480, 548)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Name = "lblBefore3YearsKashidaoreSonshitsuTsukiwari3"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Size = New System.Drawing.Size(147, 12)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.TabIndex = 94
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari3.Text = "前3年内事業年度における"
        '
        'lblBefore3YearsKashidaoreSonshitsuTsukiwari1
        '
        Appearance6.TextHAlignAsString = "Center"
        Appearance6.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Appearance = Appearance6
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.JustifyFull = True
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.JustifyPaddingRight = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Location = New System.Drawing.Point(433, 538)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Name = "lblBefore3YearsKashidaoreSonshitsuTsukiwari1"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Size = New System.Drawing.Size(39, 12)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.TabIndex = 770
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari1.Text = "(13)×"
        '
        'txtBefore3YearsJigyoNendo
        '
        Me.txtBefore3YearsJigyoNendo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsJigyoNendo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsJigyoNendo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("#", "", "", "-", "", "", "")
        Me.txtBefore3YearsJigyoNendo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsJigyoNendo.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!)
        Me.txtBefore3YearsJigyoNendo.Format = New GrapeCity.Win.Input.NumberFormat("#", "", "", "-", "", "", "")
        Me.txtBefore3YearsJigyoNendo.Location = New System.Drawing.Point(615, 134)
        Me.txtBefore3YearsJigyoNendo.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.txtBefore3YearsJigyoNendo.MinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsJigyoNendo.Name = "txtBefore3YearsJigyoNendo"
        Me.txtBefore3YearsJigyoNendo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsJigyoNendo.Size = New System.Drawing.Size(20, 19)
        Me.txtBefore3YearsJigyoNendo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsJigyoNendo.TabIndex = 10
        Me.txtBefore3YearsJigyoNendo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsJigyoNendo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsJigyoNendo.Value = Nothing
        '
        'txtBefore3YearsKashidaoreSonshitsuTsukiwari
        '
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Location = New System.Drawing.Point(685, 542)
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Name = "txtBefore3YearsKashidaoreSonshitsuTsukiwari"
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.ReadOnly = True
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.TabIndex = 17
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.TabStop = False
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsKashidaoreSonshitsuTsukiwari.Value = Nothing
        '
        'lblBefore3YearsKashidaoreSonshitsuTsukiwari2
        '
        Appearance7.TextHAlignAsString = "Center"
        Appearance7.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Appearance = Appearance7
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.JustifyPaddingRight = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Location = New System.Drawing.Point(474, 528)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Name = "lblBefore3YearsKashidaoreSonshitsuTsukiwari2"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Size = New System.Drawing.Size(183, 12)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.TabIndex = 93
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari2.Text = "12"
        '
        'lblBefore3YearsKashidaoreSonshitsuTsukiwari4
        '
        Appearance8.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Appearance = Appearance8
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.JustifyPaddingLeft = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.JustifyPaddingRight = 1
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Location = New System.Drawing.Point(480, 564)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Name = "lblBefore3YearsKashidaoreSonshitsuTsukiwari4"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Size = New System.Drawing.Size(147, 12)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.TabIndex = 95
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiwari4.Text = "事業年度の月数の合計"
        '
        'lblBefore3YearsKashidaoreSonshitsuTsukiNo
        '
        Appearance9.TextHAlignAsString = "Center"
        Appearance9.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Appearance = Appearance9
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Location = New System.Drawing.Point(665, 512)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Name = "lblBefore3YearsKashidaoreSonshitsuTsukiNo"
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.TabIndex = 96
        Me.lblBefore3YearsKashidaoreSonshitsuTsukiNo.Text = "14"
        '
        'JalnorexLine21
        '
        Me.JalnorexLine21.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine21.Location = New System.Drawing.Point(435, 596)
        Me.JalnorexLine21.Name = "JalnorexLine21"
        Me.JalnorexLine21.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine21.TabIndex = 762
        Me.JalnorexLine21.TabStop = False
        '
        'txtBefore3YearsKashidaoreSonshitsuTotal
        '
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.DisabledForeColor = System.Drawing.Color.Black
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,##0", "", "", "-", "", "0", "")
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Location = New System.Drawing.Point(685, 457)
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Name = "txtBefore3YearsKashidaoreSonshitsuTotal"
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.ReadOnly = True
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.TabIndex = 15
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.TabStop = False
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsKashidaoreSonshitsuTotal.Value = Nothing
        '
        'JalnorexLine7
        '
        Me.JalnorexLine7.LineType = Framework.UI.JalnorexLine.LineTypes.Vertical
        Me.JalnorexLine7.Location = New System.Drawing.Point(664, 1)
        Me.JalnorexLine7.Name = "JalnorexLine7"
        Me.JalnorexLine7.Size = New System.Drawing.Size(1, 679)
        Me.JalnorexLine7.TabIndex = 121
        Me.JalnorexLine7.TabStop = False
        '
        'lblBefore3YearsKashidaoreSonshitsuTotalNo
        '
        Appearance10.TextHAlignAsString = "Center"
        Appearance10.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Appearance = Appearance10
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Location = New System.Drawing.Point(665, 427)
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Name = "lblBefore3YearsKashidaoreSonshitsuTotalNo"
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.TabIndex = 92
        Me.lblBefore3YearsKashidaoreSonshitsuTotalNo.Text = "13"
        '
        'lblBefore3YearsKashidaoreSonshitsuTotal2
        '
        Appearance11.TextHAlignAsString = "Center"
        Appearance11.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Appearance = Appearance11
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.JustifyPaddingLeft = 5
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.JustifyPaddingRight = 5
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Location = New System.Drawing.Point(465, 470)
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Name = "lblBefore3YearsKashidaoreSonshitsuTotal2"
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Size = New System.Drawing.Size(199, 20)
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.TabIndex = 91
        Me.lblBefore3YearsKashidaoreSonshitsuTotal2.Text = "(10)+(11)-(12)"
        '
        'JalnorexLine19
        '
        Me.JalnorexLine19.LineType = Framework.UI.JalnorexLine.LineTypes.Horizontal
        Me.JalnorexLine19.Location = New System.Drawing.Point(435, 511)
        Me.JalnorexLine19.Name = "JalnorexLine19"
        Me.JalnorexLine19.Size = New System.Drawing.Size(388, 1)
        Me.JalnorexLine19.TabIndex = 757
        Me.JalnorexLine19.TabStop = False
        '
        'txtBefore3YearsKashidaoreSonshitsuNi
        '
        Me.txtBefore3YearsKashidaoreSonshitsuNi.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuNi.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuNi.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuNi.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Location = New System.Drawing.Point(685, 372)
        Me.txtBefore3YearsKashidaoreSonshitsuNi.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuNi.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Name = "txtBefore3YearsKashidaoreSonshitsuNi"
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuNi.TabIndex = 14
        Me.txtBefore3YearsKashidaoreSonshitsuNi.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuNi.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsKashidaoreSonshitsuNi.Value = Nothing
        '
        'lblBefore3YearsKashidaoreSonshitsuNiNo
        '
        Appearance12.TextHAlignAsString = "Center"
        Appearance12.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Appearance = Appearance12
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Location = New System.Drawing.Point(665, 342)
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Name = "lblBefore3YearsKashidaoreSonshitsuNiNo"
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.TabIndex = 77
        Me.lblBefore3YearsKashidaoreSonshitsuNiNo.Text = "12"
        '
        'lblBefore3YearsKashidaoreSonshitsuRo1
        '
        Appearance13.TextHAlignAsString = "Center"
        Appearance13.TextVAlignAsString = "Bottom"
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Appearance = Appearance13
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.JustifyFull = True
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.JustifyPaddingLeft = 3
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.JustifyPaddingRight = 3
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Location = New System.Drawing.Point(465, 270)
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Name = "lblBefore3YearsKashidaoreSonshitsuRo1"
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Size = New System.Drawing.Size(198, 36)
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.TabIndex = 66
        Me.lblBefore3YearsKashidaoreSonshitsuRo1.Text = "別表十一(一)「19の計」の合計額"
        '
        'txtBefore3YearsKashidaoreSonshitsuRo
        '
        Me.txtBefore3YearsKashidaoreSonshitsuRo.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuRo.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuRo.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuRo.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Location = New System.Drawing.Point(685, 287)
        Me.txtBefore3YearsKashidaoreSonshitsuRo.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuRo.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Name = "txtBefore3YearsKashidaoreSonshitsuRo"
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuRo.TabIndex = 13
        Me.txtBefore3YearsKashidaoreSonshitsuRo.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuRo.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtBefore3YearsKashidaoreSonshitsuRo.Value = Nothing
        '
        'lblBefore3YearsKashidaoreSonshitsuRoNo
        '
        Appearance14.TextHAlignAsString = "Center"
        Appearance14.TextVAlignAsString = "Middle"
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Appearance = Appearance14
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Location = New System.Drawing.Point(665, 257)
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Name = "lblBefore3YearsKashidaoreSonshitsuRoNo"
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Size = New System.Drawing.Size(18, 84)
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.TabIndex = 69
        Me.lblBefore3YearsKashidaoreSonshitsuRoNo.Text = "11"
        '
        'txtBefore3YearsKashidaoreSonshitsuI
        '
        Me.txtBefore3YearsKashidaoreSonshitsuI.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuI.ClearAction = GrapeCity.Win.Input.ClearAction.ValueAsNull
        Me.txtBefore3YearsKashidaoreSonshitsuI.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuI.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuI.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBefore3YearsKashidaoreSonshitsuI.Format = New GrapeCity.Win.Input.NumberFormat("###,###,###,###", "", "", "-", "", "", "")
        Me.txtBefore3YearsKashidaoreSonshitsuI.Location = New System.Drawing.Point(685, 202)
        Me.txtBefore3YearsKashidaoreSonshitsuI.MaxValue = New Decimal(New Integer() {-727379969, 232, 0, 0})
        Me.txtBefore3YearsKashidaoreSonshitsuI.MinValue = New Decimal(New Integer() {-727379969, 232, 0, -2147483648})
        Me.txtBefore3YearsKashidaoreSonshitsuI.Name = "txtBefore3YearsKashidaoreSonshitsuI"
        Me.txtBefore3YearsKashidaoreSonshitsuI.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtBefore3YearsKashidaoreSonshitsuI.Size = New System.Drawing.Size(137, 21)
        Me.txtBefore3YearsKashidaoreSonshitsuI.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Default, False, GrapeCity.Win.Input.Visibility.Default, System.Windows.Forms.FlatStyle.System)
        Me.txtBefore3YearsKashidaoreSonshitsuI.TabIndex = 12
        Me.txtBefore3YearsKashidaoreSonshitsuI.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Far
        Me.txtBefore3YearsKashidaoreSonshitsuI.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    End Sub

End Class
