Imports Jalnorex.Pap05.Framework.Exceptions
Imports Jalnorex.Pap05.Framework.UI
Imports Jalnorex.Pap05.Framework.Library
Imports Jalnorex.Pap05.Hts.Data2025
Imports System.Data.SqlClient
Imports Jalnorex.Pap05.Gsk.Data

Partial Public Class frmHtsC06x05x04
    Inherits frmHtsTreePageBase

    ''' <summary>
    ''' InitializeComponent() (Part 5)
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'txtShiharaiBiko10
        '
        Me.txtShiharaiBiko10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKariireKin10
        '
        Me.txtKariireKin10.BackColor = System.Drawing.Color.White
        Me.txtKariireKin10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKariireKin10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin10.Location = New System.Drawing.Point(568, 472)
        Me.txtKariireKin10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin10.Name = "txtKariireKin10"
        Me.txtKariireKin10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariireKin10.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin10.TabIndex = 59
        Me.txtKariireKin10.Value = Nothing
        '
        'txtShiharaiRishi10
        '
        Me.txtShiharaiRishi10.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiRishi10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi10.Location = New System.Drawing.Point(432, 472)
        Me.txtShiharaiRishi10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi10.Name = "txtShiharaiRishi10"
        Me.txtShiharaiRishi10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiRishi10.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi10.TabIndex = 58
        Me.txtShiharaiRishi10.Value = Nothing
        '
        'txtKariAdr10
        '
        Me.txtKariAdr10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr10.HighlightText = True
        Me.txtKariAdr10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr10.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariAdr10.IsScaleChanging = False
        Me.txtKariAdr10.Location = New System.Drawing.Point(252, 458)
        Me.txtKariAdr10.MaxLength = 20
        Me.txtKariAdr10.MaxRow = 2
        Me.txtKariAdr10.Name = "txtKariAdr10"
        Me.txtKariAdr10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr10.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr10.TabIndex = 57
        Me.txtKariAdr10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtShiharaiKbn10
        '
        Me.txtShiharaiKbn10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn10.HighlightText = True
        Me.txtShiharaiKbn10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn10.Location = New System.Drawing.Point(8, 464)
        Me.txtShiharaiKbn10.MaxLength = 10
        Me.txtShiharaiKbn10.Name = "txtShiharaiKbn10"
        Me.txtShiharaiKbn10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiKbn10.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn10.TabIndex = 55
        '
        'txtKariName10
        '
        Me.txtKariName10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName10.HighlightText = True
        Me.txtKariName10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName10.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariName10.IsScaleChanging = False
        Me.txtKariName10.Location = New System.Drawing.Point(104, 458)
        Me.txtKariName10.MaxLength = 16
        Me.txtKariName10.MaxRow = 2
        Me.txtKariName10.Name = "txtKariName10"
        Me.txtKariName10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName10.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName10.TabIndex = 56
        Me.txtKariName10.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'JalnorexLine16
        '
        Me.JalnorexLine16.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine16.Location = New System.Drawing.Point(0, 454)
        Me.JalnorexLine16.Name = "JalnorexLine16"
        Me.JalnorexLine16.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine16.TabIndex = 2175
        Me.JalnorexLine16.TabStop = False
        '
        'txtShiharaiBiko09
        '
        Me.txtShiharaiBiko09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko09.HighlightText = True
        Me.txtShiharaiBiko09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko09.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtShiharaiBiko09.IsScaleChanging = False
        Me.txtShiharaiBiko09.Location = New System.Drawing.Point(704, 416)
        Me.txtShiharaiBiko09.MaxLength = 12
        Me.txtShiharaiBiko09.MaxRow = 2
        Me.txtShiharaiBiko09.Name = "txtShiharaiBiko09"
        Me.txtShiharaiBiko09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko09.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko09.TabIndex = 54
        Me.txtShiharaiBiko09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKariireKin09
        '
        Me.txtKariireKin09.BackColor = System.Drawing.Color.White
        Me.txtKariireKin09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin09.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKariireKin09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin09.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin09.Location = New System.Drawing.Point(568, 430)
        Me.txtKariireKin09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin09.Name = "txtKariireKin09"
        Me.txtKariireKin09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariireKin09.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin09.TabIndex = 53
        Me.txtKariireKin09.Value = Nothing
        '
        'txtShiharaiRishi09
        '
        Me.txtShiharaiRishi09.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi09.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiRishi09.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi09.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi09.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi09.Location = New System.Drawing.Point(432, 430)
        Me.txtShiharaiRishi09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi09.Name = "txtShiharaiRishi09"
        Me.txtShiharaiRishi09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiRishi09.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi09.TabIndex = 52
        Me.txtShiharaiRishi09.Value = Nothing
        '
        'txtKariAdr09
        '
        Me.txtKariAdr09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr09.HighlightText = True
        Me.txtKariAdr09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr09.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariAdr09.IsScaleChanging = False
        Me.txtKariAdr09.Location = New System.Drawing.Point(252, 416)
        Me.txtKariAdr09.MaxLength = 20
        Me.txtKariAdr09.MaxRow = 2
        Me.txtKariAdr09.Name = "txtKariAdr09"
        Me.txtKariAdr09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr09.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr09.TabIndex = 51
        Me.txtKariAdr09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtShiharaiKbn09
        '
        Me.txtShiharaiKbn09.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn09.HighlightText = True
        Me.txtShiharaiKbn09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn09.Location = New System.Drawing.Point(8, 422)
        Me.txtShiharaiKbn09.MaxLength = 10
        Me.txtShiharaiKbn09.Name = "txtShiharaiKbn09"
        Me.txtShiharaiKbn09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiKbn09.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn09.TabIndex = 49
        '
        'txtKariName09
        '
        Me.txtKariName09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName09.HighlightText = True
        Me.txtKariName09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName09.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariName09.IsScaleChanging = False
        Me.txtKariName09.Location = New System.Drawing.Point(104, 416)
        Me.txtKariName09.MaxLength = 16
        Me.txtKariName09.MaxRow = 2
        Me.txtKariName09.Name = "txtKariName09"
        Me.txtKariName09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName09.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName09.TabIndex = 50
        Me.txtKariName09.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'JalnorexLine15
        '
        Me.JalnorexLine15.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine15.Location = New System.Drawing.Point(0, 412)
        Me.JalnorexLine15.Name = "JalnorexLine15"
        Me.JalnorexLine15.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine15.TabIndex = 2168
        Me.JalnorexLine15.TabStop = False
        '
        'txtShiharaiBiko08
        '
        Me.txtShiharaiBiko08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko08.HighlightText = True
        Me.txtShiharaiBiko08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko08.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtShiharaiBiko08.IsScaleChanging = False
        Me.txtShiharaiBiko08.Location = New System.Drawing.Point(704, 374)
        Me.txtShiharaiBiko08.MaxLength = 12
        Me.txtShiharaiBiko08.MaxRow = 2
        Me.txtShiharaiBiko08.Name = "txtShiharaiBiko08"
        Me.txtShiharaiBiko08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko08.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko08.TabIndex = 48
        Me.txtShiharaiBiko08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKariireKin08
        '
        Me.txtKariireKin08.BackColor = System.Drawing.Color.White
        Me.txtKariireKin08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin08.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKariireKin08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin08.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin08.Location = New System.Drawing.Point(568, 388)
        Me.txtKariireKin08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin08.Name = "txtKariireKin08"
        Me.txtKariireKin08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariireKin08.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin08.TabIndex = 47
        Me.txtKariireKin08.Value = Nothing
        '
        'txtShiharaiRishi08
        '
        Me.txtShiharaiRishi08.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi08.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiRishi08.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi08.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi08.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi08.Location = New System.Drawing.Point(432, 388)
        Me.txtShiharaiRishi08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi08.Name = "txtShiharaiRishi08"
        Me.txtShiharaiRishi08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiRishi08.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi08.TabIndex = 46
        Me.txtShiharaiRishi08.Value = Nothing
        '
        'txtKariAdr08
        '
        Me.txtKariAdr08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr08.HighlightText = True
        Me.txtKariAdr08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr08.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariAdr08.IsScaleChanging = False
        Me.txtKariAdr08.Location = New System.Drawing.Point(252, 374)
        Me.txtKariAdr08.MaxLength = 20
        Me.txtKariAdr08.MaxRow = 2
        Me.txtKariAdr08.Name = "txtKariAdr08"
        Me.txtKariAdr08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr08.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr08.TabIndex = 45
        Me.txtKariAdr08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtShiharaiKbn08
        '
        Me.txtShiharaiKbn08.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn08.HighlightText = True
        Me.txtShiharaiKbn08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn08.Location = New System.Drawing.Point(8, 380)
        Me.txtShiharaiKbn08.MaxLength = 10
        Me.txtShiharaiKbn08.Name = "txtShiharaiKbn08"
        Me.txtShiharaiKbn08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiKbn08.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn08.TabIndex = 43
        '
        'txtKariName08
        '
        Me.txtKariName08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName08.HighlightText = True
        Me.txtKariName08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName08.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariName08.IsScaleChanging = False
        Me.txtKariName08.Location = New System.Drawing.Point(104, 374)
        Me.txtKariName08.MaxLength = 16
        Me.txtKariName08.MaxRow = 2
        Me.txtKariName08.Name = "txtKariName08"
        Me.txtKariName08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName08.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName08.TabIndex = 44
        Me.txtKariName08.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'JalnorexLine14
        '
        Me.JalnorexLine14.LineType = Framework.UI.JalnorexLine.LineTypes.Horizon
        Me.JalnorexLine14.Location = New System.Drawing.Point(1, 370)
        Me.JalnorexLine14.Name = "JalnorexLine14"
        Me.JalnorexLine14.Size = New System.Drawing.Size(816, 1)
        Me.JalnorexLine14.TabIndex = 2161
        Me.JalnorexLine14.TabStop = False
        '
        'txtShiharaiBiko07
        '
        Me.txtShiharaiBiko07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiBiko07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShiharaiBiko07.HighlightText = True
        Me.txtShiharaiBiko07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiBiko07.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtShiharaiBiko07.IsScaleChanging = False
        Me.txtShiharaiBiko07.Location = New System.Drawing.Point(704, 332)
        Me.txtShiharaiBiko07.MaxLength = 12
        Me.txtShiharaiBiko07.MaxRow = 2
        Me.txtShiharaiBiko07.Name = "txtShiharaiBiko07"
        Me.txtShiharaiBiko07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtShiharaiBiko07.Size = New System.Drawing.Size(108, 36)
        Me.txtShiharaiBiko07.TabIndex = 42
        Me.txtShiharaiBiko07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtKariireKin07
        '
        Me.txtKariireKin07.BackColor = System.Drawing.Color.White
        Me.txtKariireKin07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKariireKin07.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtKariireKin07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtKariireKin07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtKariireKin07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin07.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariireKin07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtKariireKin07.Location = New System.Drawing.Point(568, 346)
        Me.txtKariireKin07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtKariireKin07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtKariireKin07.Name = "txtKariireKin07"
        Me.txtKariireKin07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtKariireKin07.Size = New System.Drawing.Size(128, 20)
        Me.txtKariireKin07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtKariireKin07.TabIndex = 41
        Me.txtKariireKin07.Value = Nothing
        '
        'txtShiharaiRishi07
        '
        Me.txtShiharaiRishi07.BackColor = System.Drawing.Color.White
        Me.txtShiharaiRishi07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShiharaiRishi07.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtShiharaiRishi07.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtShiharaiRishi07.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtShiharaiRishi07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi07.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiRishi07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,###", "", "", "-", "", "", "")
        Me.txtShiharaiRishi07.Location = New System.Drawing.Point(432, 346)
        Me.txtShiharaiRishi07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtShiharaiRishi07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtShiharaiRishi07.Name = "txtShiharaiRishi07"
        Me.txtShiharaiRishi07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiRishi07.Size = New System.Drawing.Size(128, 20)
        Me.txtShiharaiRishi07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiRishi07.TabIndex = 40
        Me.txtShiharaiRishi07.Value = Nothing
        '
        'txtKariAdr07
        '
        Me.txtKariAdr07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariAdr07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariAdr07.HighlightText = True
        Me.txtKariAdr07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariAdr07.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariAdr07.IsScaleChanging = False
        Me.txtKariAdr07.Location = New System.Drawing.Point(252, 332)
        Me.txtKariAdr07.MaxLength = 20
        Me.txtKariAdr07.MaxRow = 2
        Me.txtKariAdr07.Name = "txtKariAdr07"
        Me.txtKariAdr07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariAdr07.Size = New System.Drawing.Size(172, 36)
        Me.txtKariAdr07.TabIndex = 39
        Me.txtKariAdr07.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtShiharaiKbn07
        '
        Me.txtShiharaiKbn07.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtShiharaiKbn07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShiharaiKbn07.HighlightText = True
        Me.txtShiharaiKbn07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShiharaiKbn07.Location = New System.Drawing.Point(8, 338)
        Me.txtShiharaiKbn07.MaxLength = 10
        Me.txtShiharaiKbn07.Name = "txtShiharaiKbn07"
        Me.txtShiharaiKbn07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtShiharaiKbn07.Size = New System.Drawing.Size(88, 20)
        Me.txtShiharaiKbn07.TabIndex = 37
        '
        'txtKariName07
        '
        Me.txtKariName07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKariName07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKariName07.HighlightText = True
        Me.txtKariName07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKariName07.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtKariName07.IsScaleChanging = False
        Me.txtKariName07.Location = New System.Drawing.Point(104, 332)
        Me.txtKariName07.MaxLength = 16
        Me.txtKariName07.MaxRow = 2
        Me.txtKariName07.Name = "txtKariName07"
        Me.txtKariName07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtKariName07.Size = New System.Drawing.Size(140, 36)
        Me.txtKariName07.TabIndex = 38
    End Sub

End Class
