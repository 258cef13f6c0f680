Option Strict On
Option Explicit On

Imports Jalnorex.Pap05.Framework.Data.Adapter
Imports Jalnorex.Pap05.Framework.Data.DBAccess
Imports Jalnorex.Pap05.Framework.ExceptionManagement
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.UI.Window
Imports Jalnorex.Pap05.Framework.Util
Imports Jalnorex.Pap05.Framework.Util.Constant
Imports Jalnorex.Pap05.Gsk.UI.ServiceGateway
Imports Jalnorex.Pap05.Gsk.Data.Utils
Imports Jalnorex.Pap05.Hts.Data2025.EO
Imports Jalnorex.Pap05.Hts.Data2025.DA
Imports Jalnorex.Pap05.Hts.UI2025.HtsDefinitions
Imports Jalnorex.Pap05.Hts.UI.ServiceGateway2025
Imports Jalnorex.Pap05.Common.UI2025
Imports Jalnorex.Pap05.Conversion2025

Partial Public Class frmHtsB06x06
    Inherits frmHtsTreePageBase
#Region " Windows フォーム デザイナによって生成されたコード "

    'この呼び出しは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart11()
        Dim appearance1 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance2 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance3 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance4 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance5 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance6 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance7 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance8 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance9 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Dim appearance10 As Infragistics.Win.Appearance = New Infragistics.Win.Appearance()
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TabIndex = 18
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOkinawaKikaishutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtOkinawaKikaishutokuKojoKanogakuZenkiKei
        '
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Location = New System.Drawing.Point(365, 273)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Name = "txtOkinawaKikaishutokuKojoKanogakuZenkiKei"
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.ReadOnly = True
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabIndex = 17
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TabStop = False
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtOkinawaKikaishutokuKojoKanogakuZenkiKei.Value = Nothing
        '
        'txtChushoKikaishutokuKojoKanogakuToki
        '
        Me.txtChushoKikaishutokuKojoKanogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtChushoKikaishutokuKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaishutokuKojoKanogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuKojoKanogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaishutokuKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuKojoKanogakuToki.Location = New System.Drawing.Point(365, 222)
        Me.txtChushoKikaishutokuKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuKojoKanogakuToki.Name = "txtChushoKikaishutokuKojoKanogakuToki"
        Me.txtChushoKikaishutokuKojoKanogakuToki.ReadOnly = True
        Me.txtChushoKikaishutokuKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoKikaishutokuKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuKojoKanogakuToki.TabIndex = 15
        Me.txtChushoKikaishutokuKojoKanogakuToki.TabStop = False
        Me.txtChushoKikaishutokuKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaishutokuKojoKanogakuToki.Value = Nothing
        '
        'txtChushoKikaishutokuChokaKoseigakuZenkiKei
        '
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.DisabledForeColor = System.Drawing.Color.Black
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Location = New System.Drawing.Point(523, 171)
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Name = "txtChushoKikaishutokuChokaKoseigakuZenkiKei"
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.ReadOnly = True
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Size = New System.Drawing.Size(126, 22)
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.TabIndex = 14
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.TabStop = False
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChushoKikaishutokuChokaKoseigakuZenkiKei.Value = Nothing
        '
        'txtShikenkenkyuhiChokaKoseigakuToki
        '
        Me.txtShikenkenkyuhiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShikenkenkyuhiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtShikenkenkyuhiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenkenkyuhiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 18)
        Me.txtShikenkenkyuhiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShikenkenkyuhiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Name = "txtShikenkenkyuhiChokaKoseigakuToki"
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtShikenkenkyuhiChokaKoseigakuToki.TabIndex = 2
        Me.txtShikenkenkyuhiChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtShikenkenkyuhiChokaKoseigakuToki.Value = Nothing
        '
        'lblShikenkenkyuhiToki
        '
        appearance1.TextHAlignAsString = "Center"
        appearance1.TextVAlignAsString = "Middle"
        Me.lblShikenkenkyuhiToki.Appearance = appearance1
        Me.lblShikenkenkyuhiToki.JustifyFull = True
        Me.lblShikenkenkyuhiToki.JustifyPaddingLeft = 2
        Me.lblShikenkenkyuhiToki.JustifyPaddingRight = 2
        Me.lblShikenkenkyuhiToki.Location = New System.Drawing.Point(247, 1)
        Me.lblShikenkenkyuhiToki.Name = "lblShikenkenkyuhiToki"
        Me.lblShikenkenkyuhiToki.Size = New System.Drawing.Size(80, 48)
        Me.lblShikenkenkyuhiToki.TabIndex = 71
        Me.lblShikenkenkyuhiToki.Text = "当期分"
        '
        'lblShikenkenkyuhi
        '
        appearance2.TextHAlignAsString = "Left"
        appearance2.TextVAlignAsString = "Middle"
        Me.lblShikenkenkyuhi.Appearance = appearance2
        Me.lblShikenkenkyuhi.JustifyPaddingLeft = 2
        Me.lblShikenkenkyuhi.JustifyPaddingRight = 2
        Me.lblShikenkenkyuhi.Location = New System.Drawing.Point(2, 1)
        Me.lblShikenkenkyuhi.Name = "lblShikenkenkyuhi"
        Me.lblShikenkenkyuhi.Size = New System.Drawing.Size(239, 48)
        Me.lblShikenkenkyuhi.TabIndex = 70
        Me.lblShikenkenkyuhi.Text = "一般試験研究費の額に係る法人税額の特別控除"
        '
        'txtSpecialShikenkenkyuhiChokaKoseigakuToki
        '
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Location = New System.Drawing.Point(523, 120)
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Name = "txtSpecialShikenkenkyuhiChokaKoseigakuToki"
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.TabIndex = 4
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShikenkenkyuhiChokaKoseigakuToki.Value = Nothing
        '
        'txtSpecialShikenkenkyuhiKojoKanogakuToki
        '
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(210, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.DisabledForeColor = System.Drawing.Color.Black
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "", "")
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Location = New System.Drawing.Point(365, 120)
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Name = "txtSpecialShikenkenkyuhiKojoKanogakuToki"
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.ReadOnly = True
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.TabIndex = 9
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.TabStop = False
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtSpecialShikenkenkyuhiKojoKanogakuToki.Value = Nothing
        '
        'lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki
        '
        appearance3.TextVAlignAsString = "Top"
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Appearance = appearance3
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Location = New System.Drawing.Point(351, 106)
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Name = "lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki"
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Size = New System.Drawing.Size(97, 15)
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.TabIndex = 0
        Me.lblSpecialShikenkenkyuhiKojoKanogakuTokiSanshosaki.Text = "別表六(十二)｢9｣"
        '
        'lblSpecialShikenkenkyuhiTokiNo
        '
        appearance4.TextHAlignAsString = "Center"
        appearance4.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenkenkyuhiTokiNo.Appearance = appearance4
        Me.lblSpecialShikenkenkyuhiTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSpecialShikenkenkyuhiTokiNo.Location = New System.Drawing.Point(329, 103)
        Me.lblSpecialShikenkenkyuhiTokiNo.Name = "lblSpecialShikenkenkyuhiTokiNo"
        Me.lblSpecialShikenkenkyuhiTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblSpecialShikenkenkyuhiTokiNo.TabIndex = 0
        Me.lblSpecialShikenkenkyuhiTokiNo.Text = "③"
        '
        'lblSpecialShikenkenkyuhiToki
        '
        appearance5.TextHAlignAsString = "Center"
        appearance5.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenkenkyuhiToki.Appearance = appearance5
        Me.lblSpecialShikenkenkyuhiToki.JustifyFull = True
        Me.lblSpecialShikenkenkyuhiToki.JustifyPaddingLeft = 2
        Me.lblSpecialShikenkenkyuhiToki.JustifyPaddingRight = 2
        Me.lblSpecialShikenkenkyuhiToki.Location = New System.Drawing.Point(247, 103)
        Me.lblSpecialShikenkenkyuhiToki.Name = "lblSpecialShikenkenkyuhiToki"
        Me.lblSpecialShikenkenkyuhiToki.Size = New System.Drawing.Size(80, 48)
        Me.lblSpecialShikenkenkyuhiToki.TabIndex = 0
        Me.lblSpecialShikenkenkyuhiToki.Text = "当期分"
        '
        'lblSpecialShikenkenkyuhi
        '
        appearance6.TextVAlignAsString = "Middle"
        Me.lblSpecialShikenkenkyuhi.Appearance = appearance6
        Me.lblSpecialShikenkenkyuhi.JustifyPaddingLeft = 2
        Me.lblSpecialShikenkenkyuhi.JustifyPaddingRight = 2
        Me.lblSpecialShikenkenkyuhi.Location = New System.Drawing.Point(2, 103)
        Me.lblSpecialShikenkenkyuhi.Name = "lblSpecialShikenkenkyuhi"
        Me.lblSpecialShikenkenkyuhi.Size = New System.Drawing.Size(239, 48)
        Me.lblSpecialShikenkenkyuhi.TabIndex = 0
        Me.lblSpecialShikenkenkyuhi.Text = "特別試験研究費の額に係る法人税額の特別控除"
        '
        'txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki
        '
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Location = New System.Drawing.Point(523, 528)
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Name = "txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki"
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.TabIndex = 20
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChiikiKatsuryokuTatemonoShutokuChokaKoseigakuToki.Value = Nothing
        '
        'lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki
        '
        appearance7.TextVAlignAsString = "Top"
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Appearance = appearance7
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Location = New System.Drawing.Point(351, 514)
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Name = "lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki"
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.TabIndex = 0
        Me.lblChiikiKatsuryokuTatemonoShutokuKojoKanogakuTokiSanhosaki.Text = "別表六(二十)｢16」"
        '
        'lblKokusaisenryakuSpecialKikaishutokuTokiNo
        '
        appearance8.TextHAlignAsString = "Center"
        appearance8.TextVAlignAsString = "Middle"
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Appearance = appearance8
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Location = New System.Drawing.Point(329, 409)
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Name = "lblKokusaisenryakuSpecialKikaishutokuTokiNo"
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Size = New System.Drawing.Size(20, 48)
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.TabIndex = 0
        Me.lblKokusaisenryakuSpecialKikaishutokuTokiNo.Text = "⑨"
        '
        'lblKokusaisenryakuSpecialKikaishutokuToki
        '
        appearance9.TextHAlignAsString = "Center"
        appearance9.TextVAlignAsString = "Middle"
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.Appearance = appearance9
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.JustifyFull = True
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.JustifyPaddingLeft = 2
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.JustifyPaddingRight = 2
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.Location = New System.Drawing.Point(247, 409)
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.Name = "lblKokusaisenryakuSpecialKikaishutokuToki"
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.Size = New System.Drawing.Size(80, 48)
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.TabIndex = 0
        Me.lblKokusaisenryakuSpecialKikaishutokuToki.Text = "当期分"
        '
        'txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki
        '
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Location = New System.Drawing.Point(523, 630)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Name = "txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki"
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.TabIndex = 26
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuSpecialToki.Value = Nothing
        '
        'txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki
        '
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.ClearAction = GrapeCity.Win.Input.ClearAction.ValueToNull
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Location = New System.Drawing.Point(523, 579)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Name = "txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki"
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Size = New System.Drawing.Size(126, 22)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.TabIndex = 23
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
        Me.txtChiikiKatsuryokuKoyozokaChokaKoseigakuToki.Value = Nothing
        '
        'lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki
        '
        appearance10.TextVAlignAsString = "Top"
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Appearance = appearance10
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.BackColorInternal = System.Drawing.Color.Transparent
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Location = New System.Drawing.Point(351, 616)
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Name = "lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki"
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Size = New System.Drawing.Size(150, 15)
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.TabIndex = 0
        Me.lblChiikiKatsuryokuKoyozokaKojoKanogakuSpecialTokiSanshosaki.Text = "別表六(二十一)｢27」"
    End Sub

#End Region

End Class
