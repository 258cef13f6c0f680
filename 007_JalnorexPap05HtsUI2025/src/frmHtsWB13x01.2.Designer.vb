Partial Public Class frmHtsWB13x01
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    '''<summary>
    '''InitializeComponent
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB13x01))
    Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
    Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo26 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo28 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo29 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo30 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo33 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo34 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo35 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo36 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
    Me.txtNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2()
    Me.txtNo37 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo38 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo40 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo41 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo42 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo43 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo45 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo46 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo47 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo48 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo49 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo44 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
    Me.txtNo27 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2()
    Me.txtNo39 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox2()
    Me.pnlMain.SuspendLayout
    CType(Me.txtKomonsakiName,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtJigyoNendoTo,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtJigyoNendoFrom,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo13,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo04,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo05,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo06,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo07,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo08,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo09,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo11,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo12,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo14,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo15,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo16,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo17,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo18,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo19,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo20,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo21,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo22,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo23,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo25,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo26,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo24,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo28,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo29,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo30,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo31,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo33,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo34,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo35,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo36,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo37,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo38,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo40,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo41,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo42,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo43,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo45,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo46,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo47,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo48,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo49,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo10,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo32,System.ComponentModel.ISupportInitialize).BeginInit
    CType(Me.txtNo44,System.ComponentModel.ISupportInitialize).BeginInit
    Me.SuspendLayout
    '
    'pnlMain
    '
    Me.pnlMain.Controls.Add(Me.txtNo39)
    Me.pnlMain.Controls.Add(Me.txtNo27)
    Me.pnlMain.Controls.Add(Me.txtNo44)
    Me.pnlMain.Controls.Add(Me.txtNo32)
    Me.pnlMain.Controls.Add(Me.txtNo10)
    Me.pnlMain.Controls.Add(Me.txtNo49)
    Me.pnlMain.Controls.Add(Me.txtNo48)
    Me.pnlMain.Controls.Add(Me.txtNo47)
    Me.pnlMain.Controls.Add(Me.txtNo46)
    Me.pnlMain.Controls.Add(Me.txtNo45)
    Me.pnlMain.Controls.Add(Me.txtNo43)
    Me.pnlMain.Controls.Add(Me.txtNo42)
    Me.pnlMain.Controls.Add(Me.txtNo41)
    Me.pnlMain.Controls.Add(Me.txtNo40)
    Me.pnlMain.Controls.Add(Me.txtNo38)
    Me.pnlMain.Controls.Add(Me.txtNo37)
    Me.pnlMain.Controls.Add(Me.txtNo01)
    Me.pnlMain.Controls.Add(Me.txtNo03)
    Me.pnlMain.Controls.Add(Me.txtNo02)
    Me.pnlMain.Controls.Add(Me.txtNo12)
    Me.pnlMain.Controls.Add(Me.txtNo11)
    Me.pnlMain.Controls.Add(Me.txtNo09)
    Me.pnlMain.Controls.Add(Me.txtNo08)
    Me.pnlMain.Controls.Add(Me.txtNo07)
    Me.pnlMain.Controls.Add(Me.txtNo06)
    Me.pnlMain.Controls.Add(Me.txtNo05)
    Me.pnlMain.Controls.Add(Me.txtNo04)
    Me.pnlMain.Controls.Add(Me.txtNo23)
    Me.pnlMain.Controls.Add(Me.txtNo36)
    Me.pnlMain.Controls.Add(Me.txtNo35)
    Me.pnlMain.Controls.Add(Me.txtNo34)
    Me.pnlMain.Controls.Add(Me.txtNo33)
    Me.pnlMain.Controls.Add(Me.txtNo31)
    Me.pnlMain.Controls.Add(Me.txtNo30)
    Me.pnlMain.Controls.Add(Me.txtNo29)
    Me.pnlMain.Controls.Add(Me.txtNo28)
    Me.pnlMain.Controls.Add(Me.txtNo24)
    Me.pnlMain.Controls.Add(Me.txtNo26)
    Me.pnlMain.Controls.Add(Me.txtNo25)
    Me.pnlMain.Controls.Add(Me.txtNo22)
    Me.pnlMain.Controls.Add(Me.txtNo21)
    Me.pnlMain.Controls.Add(Me.txtNo20)
    Me.pnlMain.Controls.Add(Me.txtNo19)
    Me.pnlMain.Controls.Add(Me.txtNo18)
    Me.pnlMain.Controls.Add(Me.txtNo17)
    Me.pnlMain.Controls.Add(Me.txtNo16)
    Me.pnlMain.Controls.Add(Me.txtNo15)
    Me.pnlMain.Controls.Add(Me.txtNo14)
    Me.pnlMain.Controls.Add(Me.txtNo13)
    Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo13, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo14, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo15, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo16, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo17, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo18, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo19, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo20, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo21, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo22, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo25, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo26, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo24, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo28, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo29, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo30, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo31, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo33, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo34, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo35, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo36, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo23, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo01, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo37, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo38, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo40, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo41, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo42, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo43, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo45, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo46, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo47, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo48, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo49, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo32, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo44, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo27, 0)
    Me.pnlMain.Controls.SetChildIndex(Me.txtNo39, 0)
    '
    'picReportImage
    '
    Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"),System.Drawing.Image)
    Me.picReportImage.Size = New System.Drawing.Size(801, 1128)
    '
    'txtKomonsakiName
    '
    Me.txtKomonsakiName.Location = New System.Drawing.Point(501, 72)
    Me.txtKomonsakiName.Size = New System.Drawing.Size(230, 18)
    '
    'txtJigyoNendoTo
    '
    Me.txtJigyoNendoTo.Location = New System.Drawing.Point(376, 83)
    '
    'txtJigyoNendoFrom
    '
    Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(376, 61)
    '
    'txtNo13
    '
    Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo13.Location = New System.Drawing.Point(613, 162)
    Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo13.Name = "txtNo13"
    Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo13.Size = New System.Drawing.Size(112, 18)
    Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo13.TabIndex = 13
    Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo13.Value = Nothing
    '
    'txtNo02
    '
    Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.txtNo02.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtNo02.HighlightText = true
    Me.txtNo02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtNo02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
    Me.txtNo02.IsScaleChanging = false
    Me.txtNo02.Location = New System.Drawing.Point(281, 187)
    Me.txtNo02.MaxLength = 20
    Me.txtNo02.MaxRow = 2
    Me.txtNo02.Name = "txtNo02"
    Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
    Me.txtNo02.Size = New System.Drawing.Size(126, 31)
    Me.txtNo02.TabIndex = 2
    Me.txtNo02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte)), false, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte)), false, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, false)
    '
    'txtNo04
    '
    Me.txtNo04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo04.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo04.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo04.Location = New System.Drawing.Point(288, 263)
    Me.txtNo04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo04.Name = "txtNo04"
    Me.txtNo04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo04.Size = New System.Drawing.Size(112, 18)
    Me.txtNo04.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo04.TabIndex = 4
    Me.txtNo04.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo04.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo04.Value = Nothing
    '
    'txtNo05
    '
    Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo05.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo05.Location = New System.Drawing.Point(288, 293)
    Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo05.Name = "txtNo05"
    Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo05.Size = New System.Drawing.Size(112, 18)
    Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo05.TabIndex = 5
    Me.txtNo05.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo05.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo05.Value = Nothing
    '
    'txtNo06
    '
    Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo06.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo06.Location = New System.Drawing.Point(288, 327)
    Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo06.Name = "txtNo06"
    Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo06.Size = New System.Drawing.Size(112, 18)
    Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo06.TabIndex = 6
    Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo06.Value = Nothing
    '
    'txtNo07
    '
    Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo07.Location = New System.Drawing.Point(288, 362)
    Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo07.Name = "txtNo07"
    Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo07.Size = New System.Drawing.Size(112, 18)
    Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo07.TabIndex = 7
    Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo07.Value = Nothing
    '
    'txtNo08
    '
    Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo08.Location = New System.Drawing.Point(288, 396)
    Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo08.Name = "txtNo08"
    Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo08.Size = New System.Drawing.Size(112, 18)
    Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo08.TabIndex = 8
    Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo08.Value = Nothing
    '
    'txtNo09
    '
    Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo09.Location = New System.Drawing.Point(288, 430)
    Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo09.Name = "txtNo09"
    Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo09.Size = New System.Drawing.Size(112, 18)
    Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo09.TabIndex = 9
    Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo09.Value = Nothing
    '
    'txtNo11
    '
    Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo11.Location = New System.Drawing.Point(288, 508)
    Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo11.Name = "txtNo11"
    Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo11.Size = New System.Drawing.Size(112, 18)
    Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo11.TabIndex = 11
    Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo11.Value = Nothing
    '
    'txtNo12
    '
    Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo12.Location = New System.Drawing.Point(288, 546)
    Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo12.Name = "txtNo12"
    Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo12.Size = New System.Drawing.Size(112, 18)
    Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo12.TabIndex = 12
    Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo12.Value = Nothing
    '
    'txtNo14
    '
    Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo14.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo14.Location = New System.Drawing.Point(613, 193)
    Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo14.Name = "txtNo14"
    Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo14.Size = New System.Drawing.Size(112, 18)
    Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo14.TabIndex = 14
    Me.txtNo14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo14.Value = Nothing
    '
    'txtNo15
    '
    Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo15.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo15.Location = New System.Drawing.Point(613, 228)
    Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo15.Name = "txtNo15"
    Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo15.Size = New System.Drawing.Size(112, 18)
    Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo15.TabIndex = 15
    Me.txtNo15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo15.Value = Nothing
    '
    'txtNo16
    '
    Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo16.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo16.Location = New System.Drawing.Point(613, 264)
    Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo16.Name = "txtNo16"
    Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo16.Size = New System.Drawing.Size(112, 18)
    Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo16.TabIndex = 16
    Me.txtNo16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo16.Value = Nothing
    '
    'txtNo17
    '
    Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo17.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo17.Location = New System.Drawing.Point(613, 299)
    Me.txtNo17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo17.Name = "txtNo17"
    Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo17.Size = New System.Drawing.Size(112, 18)
    Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo17.TabIndex = 17
    Me.txtNo17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo17.Value = Nothing
    '
    'txtNo18
    '
    Me.txtNo18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo18.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo18.Location = New System.Drawing.Point(613, 335)
    Me.txtNo18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo18.Name = "txtNo18"
    Me.txtNo18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo18.Size = New System.Drawing.Size(112, 18)
    Me.txtNo18.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo18.TabIndex = 18
    Me.txtNo18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo18.Value = Nothing
    '
    'txtNo19
    '
    Me.txtNo19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo19.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo19.Location = New System.Drawing.Point(613, 369)
    Me.txtNo19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo19.Name = "txtNo19"
    Me.txtNo19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo19.Size = New System.Drawing.Size(112, 18)
    Me.txtNo19.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo19.TabIndex = 19
    Me.txtNo19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo19.Value = Nothing
    '
    'txtNo20
    '
    Me.txtNo20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo20.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo20.Location = New System.Drawing.Point(613, 405)
    Me.txtNo20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo20.Name = "txtNo20"
    Me.txtNo20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo20.Size = New System.Drawing.Size(112, 18)
    Me.txtNo20.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo20.TabIndex = 20
    Me.txtNo20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo20.Value = Nothing
    '
    'txtNo21
    '
    Me.txtNo21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo21.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo21.Location = New System.Drawing.Point(613, 440)
    Me.txtNo21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo21.Name = "txtNo21"
    Me.txtNo21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo21.Size = New System.Drawing.Size(112, 18)
    Me.txtNo21.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo21.TabIndex = 21
    Me.txtNo21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo21.Value = Nothing
    '
    'txtNo22
    '
    Me.txtNo22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo22.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo22.Location = New System.Drawing.Point(613, 476)
    Me.txtNo22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo22.Name = "txtNo22"
    Me.txtNo22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo22.Size = New System.Drawing.Size(112, 18)
    Me.txtNo22.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo22.TabIndex = 22
    Me.txtNo22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo22.Value = Nothing
    '
    'txtNo23
    '
    Me.txtNo23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo23.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo23.Location = New System.Drawing.Point(613, 513)
    Me.txtNo23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo23.Name = "txtNo23"
    Me.txtNo23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo23.Size = New System.Drawing.Size(112, 18)
    Me.txtNo23.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo23.TabIndex = 23
    Me.txtNo23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo23.Value = Nothing
    '
    'txtNo25
    '
    Me.txtNo25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo25.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo25.Location = New System.Drawing.Point(288, 625)
    Me.txtNo25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo25.Name = "txtNo25"
    Me.txtNo25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo25.Size = New System.Drawing.Size(112, 18)
    Me.txtNo25.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo25.TabIndex = 25
    Me.txtNo25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo25.Value = Nothing
    '
    'txtNo26
    '
    Me.txtNo26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo26.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo26.Location = New System.Drawing.Point(288, 655)
    Me.txtNo26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo26.Name = "txtNo26"
    Me.txtNo26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo26.Size = New System.Drawing.Size(112, 18)
    Me.txtNo26.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo26.TabIndex = 26
    Me.txtNo26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo26.Value = Nothing
    '
    'txtNo24
    '
    Me.txtNo24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo24.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo24.Location = New System.Drawing.Point(613, 546)
    Me.txtNo24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo24.Name = "txtNo24"
    Me.txtNo24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo24.Size = New System.Drawing.Size(112, 18)
    Me.txtNo24.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo24.TabIndex = 24
    Me.txtNo24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo24.Value = Nothing
    '
    'txtNo28
    '
    Me.txtNo28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo28.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo28.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo28.Location = New System.Drawing.Point(288, 727)
    Me.txtNo28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo28.Name = "txtNo28"
    Me.txtNo28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo28.Size = New System.Drawing.Size(112, 18)
    Me.txtNo28.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo28.TabIndex = 28
    Me.txtNo28.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo28.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo28.Value = Nothing
    '
    'txtNo29
    '
    Me.txtNo29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo29.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo29.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo29.Location = New System.Drawing.Point(288, 755)
    Me.txtNo29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo29.Name = "txtNo29"
    Me.txtNo29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo29.Size = New System.Drawing.Size(112, 18)
    Me.txtNo29.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo29.TabIndex = 29
    Me.txtNo29.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo29.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo29.Value = Nothing
    '
    'txtNo30
    '
    Me.txtNo30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo30.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo30.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo30.Location = New System.Drawing.Point(288, 788)
    Me.txtNo30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo30.Name = "txtNo30"
    Me.txtNo30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo30.Size = New System.Drawing.Size(112, 18)
    Me.txtNo30.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo30.TabIndex = 30
    Me.txtNo30.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo30.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo30.Value = Nothing
    '
    'txtNo31
    '
    Me.txtNo31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo31.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo31.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo31.Location = New System.Drawing.Point(611, 623)
    Me.txtNo31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo31.Name = "txtNo31"
    Me.txtNo31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo31.Size = New System.Drawing.Size(112, 18)
    Me.txtNo31.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo31.TabIndex = 31
    Me.txtNo31.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo31.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo31.Value = Nothing
    '
    'txtNo33
    '
    Me.txtNo33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo33.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo33.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo33.Location = New System.Drawing.Point(611, 681)
    Me.txtNo33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo33.Name = "txtNo33"
    Me.txtNo33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo33.Size = New System.Drawing.Size(112, 18)
    Me.txtNo33.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo33.TabIndex = 33
    Me.txtNo33.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo33.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo33.Value = Nothing
    '
    'txtNo34
    '
    Me.txtNo34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo34.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo34.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo34.Location = New System.Drawing.Point(611, 713)
    Me.txtNo34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo34.Name = "txtNo34"
    Me.txtNo34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo34.Size = New System.Drawing.Size(112, 18)
    Me.txtNo34.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo34.TabIndex = 34
    Me.txtNo34.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo34.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo34.Value = Nothing
    '
    'txtNo35
    '
    Me.txtNo35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo35.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo35.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo35.Location = New System.Drawing.Point(611, 739)
    Me.txtNo35.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo35.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo35.Name = "txtNo35"
    Me.txtNo35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo35.Size = New System.Drawing.Size(112, 18)
    Me.txtNo35.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo35.TabIndex = 35
    Me.txtNo35.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo35.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo35.Value = Nothing
    '
    'txtNo36
    '
    Me.txtNo36.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo36.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo36.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo36.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo36.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo36.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo36.Location = New System.Drawing.Point(611, 763)
    Me.txtNo36.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo36.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo36.Name = "txtNo36"
    Me.txtNo36.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo36.Size = New System.Drawing.Size(112, 18)
    Me.txtNo36.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo36.TabIndex = 36
    Me.txtNo36.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo36.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo36.Value = Nothing
    '
    'txtNo03
    '
    Me.txtNo03.BackColor = System.Drawing.Color.White
    Me.txtNo03.ButtonWidth = 10
    Me.txtNo03.Day = 0
    Me.txtNo03.DefaultValue = New Date(0L)
    Me.txtNo03.Era = ""
    Me.txtNo03.EraNumber = 0
    Me.txtNo03.EraRangeDate = New Date(0L)
    Me.txtNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.txtNo03.Location = New System.Drawing.Point(294, 224)
    Me.txtNo03.Month = 0
    Me.txtNo03.Name = "txtNo03"
    Me.txtNo03.Size = New System.Drawing.Size(100, 23)
    Me.txtNo03.TabIndex = 3
    Me.txtNo03.Value = New Date(0L)
    Me.txtNo03.Year = 0
    '
    'txtNo01
    '
    Me.txtNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
    Me.txtNo01.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtNo01.HighlightText = true
    Me.txtNo01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtNo01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
    Me.txtNo01.IsScaleChanging = false
    Me.txtNo01.Location = New System.Drawing.Point(290, 149)
    Me.txtNo01.MaxLength = 20
    Me.txtNo01.MaxRow = 3
    Me.txtNo01.Name = "txtNo01"
    Me.txtNo01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
    Me.txtNo01.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(161,Byte),Integer))
    Me.txtNo01.Size = New System.Drawing.Size(106, 35)
    Me.txtNo01.TabIndex = 1
    Me.txtNo01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, false)
    '
    'txtNo37
    '
    Me.txtNo37.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo37.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo37.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo37.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo37.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo37.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo37.Location = New System.Drawing.Point(611, 791)
    Me.txtNo37.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo37.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo37.Name = "txtNo37"
    Me.txtNo37.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo37.Size = New System.Drawing.Size(112, 18)
    Me.txtNo37.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo37.TabIndex = 37
    Me.txtNo37.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo37.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo37.Value = Nothing
    '
    'txtNo38
    '
    Me.txtNo38.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo38.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo38.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo38.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo38.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo38.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo38.Location = New System.Drawing.Point(288, 866)
    Me.txtNo38.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo38.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo38.Name = "txtNo38"
    Me.txtNo38.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo38.Size = New System.Drawing.Size(112, 18)
    Me.txtNo38.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo38.TabIndex = 38
    Me.txtNo38.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo38.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo38.Value = Nothing
    '
    'txtNo40
    '
    Me.txtNo40.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo40.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo40.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo40.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo40.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo40.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo40.Location = New System.Drawing.Point(288, 947)
    Me.txtNo40.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo40.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo40.Name = "txtNo40"
    Me.txtNo40.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo40.Size = New System.Drawing.Size(112, 18)
    Me.txtNo40.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo40.TabIndex = 40
    Me.txtNo40.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo40.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo40.Value = Nothing
    '
    'txtNo41
    '
    Me.txtNo41.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo41.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo41.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo41.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo41.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo41.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo41.Location = New System.Drawing.Point(288, 985)
    Me.txtNo41.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo41.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo41.Name = "txtNo41"
    Me.txtNo41.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo41.Size = New System.Drawing.Size(112, 18)
    Me.txtNo41.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo41.TabIndex = 41
    Me.txtNo41.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo41.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo41.Value = Nothing
    '
    'txtNo42
    '
    Me.txtNo42.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo42.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo42.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo42.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo42.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo42.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo42.Location = New System.Drawing.Point(288, 1024)
    Me.txtNo42.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo42.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo42.Name = "txtNo42"
    Me.txtNo42.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo42.Size = New System.Drawing.Size(112, 18)
    Me.txtNo42.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo42.TabIndex = 42
    Me.txtNo42.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo42.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo42.Value = Nothing
    '
    'txtNo43
    '
    Me.txtNo43.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo43.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo43.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo43.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo43.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo43.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo43.Location = New System.Drawing.Point(611, 860)
    Me.txtNo43.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo43.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo43.Name = "txtNo43"
    Me.txtNo43.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo43.Size = New System.Drawing.Size(112, 18)
    Me.txtNo43.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo43.TabIndex = 43
    Me.txtNo43.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo43.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo43.Value = Nothing
    '
    'txtNo45
    '
    Me.txtNo45.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo45.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo45.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo45.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo45.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo45.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo45.Location = New System.Drawing.Point(611, 918)
    Me.txtNo45.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo45.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo45.Name = "txtNo45"
    Me.txtNo45.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo45.Size = New System.Drawing.Size(112, 18)
    Me.txtNo45.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo45.TabIndex = 45
    Me.txtNo45.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo45.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo45.Value = Nothing
    '
    'txtNo46
    '
    Me.txtNo46.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo46.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo46.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo46.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo46.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo46.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo46.Location = New System.Drawing.Point(611, 945)
    Me.txtNo46.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo46.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo46.Name = "txtNo46"
    Me.txtNo46.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo46.Size = New System.Drawing.Size(112, 18)
    Me.txtNo46.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo46.TabIndex = 46
    Me.txtNo46.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo46.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo46.Value = Nothing
    '
    'txtNo47
    '
    Me.txtNo47.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo47.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo47.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo47.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo47.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo47.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo47.Location = New System.Drawing.Point(611, 973)
    Me.txtNo47.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo47.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo47.Name = "txtNo47"
    Me.txtNo47.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo47.Size = New System.Drawing.Size(112, 18)
    Me.txtNo47.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo47.TabIndex = 47
    Me.txtNo47.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo47.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo47.Value = Nothing
    '
    'txtNo48
    '
    Me.txtNo48.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo48.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo48.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo48.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo48.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo48.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo48.Location = New System.Drawing.Point(611, 1001)
    Me.txtNo48.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo48.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo48.Name = "txtNo48"
    Me.txtNo48.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo48.Size = New System.Drawing.Size(112, 18)
    Me.txtNo48.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo48.TabIndex = 48
    Me.txtNo48.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo48.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo48.Value = Nothing
    '
    'txtNo49
    '
    Me.txtNo49.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo49.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo49.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo49.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo49.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
    Me.txtNo49.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
    Me.txtNo49.Location = New System.Drawing.Point(611, 1029)
    Me.txtNo49.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
    Me.txtNo49.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
    Me.txtNo49.Name = "txtNo49"
    Me.txtNo49.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo49.Size = New System.Drawing.Size(112, 18)
    Me.txtNo49.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo49.TabIndex = 49
    Me.txtNo49.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
    Me.txtNo49.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo49.Value = Nothing
    '
    'txtNo10
    '
    Me.txtNo10.BackColor = System.Drawing.Color.White
    Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo10.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNo10.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
    Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
    Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
    Me.txtNo10.Location = New System.Drawing.Point(311, 469)
    Me.txtNo10.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
    Me.txtNo10.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
    Me.txtNo10.Name = "txtNo10"
    Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo10.Size = New System.Drawing.Size(65, 18)
    Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo10.TabIndex = 10
    Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo10.Value = Nothing
    '
    'txtNo32
    '
    Me.txtNo32.BackColor = System.Drawing.Color.White
    Me.txtNo32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo32.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo32.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNo32.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
    Me.txtNo32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
    Me.txtNo32.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.txtNo32.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
    Me.txtNo32.Location = New System.Drawing.Point(644, 652)
    Me.txtNo32.MaxValue = New Decimal(New Integer() {1000, 0, 0, 196608})
    Me.txtNo32.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
    Me.txtNo32.Name = "txtNo32"
    Me.txtNo32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo32.Size = New System.Drawing.Size(49, 18)
    Me.txtNo32.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo32.TabIndex = 32
    Me.txtNo32.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo32.Value = Nothing
    '
    'txtNo44
    '
    Me.txtNo44.BackColor = System.Drawing.Color.White
    Me.txtNo44.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
    Me.txtNo44.ClearAction = GrapeCity.Win.Input.ClearAction.Undo
    Me.txtNo44.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.txtNo44.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237,Byte),Integer), CType(CType(242,Byte),Integer), CType(CType(242,Byte),Integer))
    Me.txtNo44.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("0.000", "", "", "-", "", "", "")
    Me.txtNo44.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo44.Font = New System.Drawing.Font("ＭＳ ゴシック", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
    Me.txtNo44.Format = New GrapeCity.Win.Input.NumberFormat("0.000", "", "", "-", "", "", "")
    Me.txtNo44.Location = New System.Drawing.Point(644, 888)
    Me.txtNo44.MaxValue = New Decimal(New Integer() {1000, 0, 0, 196608})
    Me.txtNo44.MinValue = New Decimal(New Integer() {9999, 0, 0, -2147287040})
    Me.txtNo44.Name = "txtNo44"
    Me.txtNo44.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1024,GrapeCity.Win.Input.KeyActions), CType(1,GrapeCity.Win.Input.KeyActions), CType(2,GrapeCity.Win.Input.KeyActions)})
    Me.txtNo44.Size = New System.Drawing.Size(49, 18)
    Me.txtNo44.Spin = New GrapeCity.Win.Input.Spin(0, 1, true, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
    Me.txtNo44.TabIndex = 44
    Me.txtNo44.TextVAlign = GrapeCity.Win.Input.AlignVertical.Middle
    Me.txtNo44.Value = Nothing
    '
    'txtNo27
    '
    Me.txtNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
    Me.txtNo27.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtNo27.HighlightText = true
    Me.txtNo27.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtNo27.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
    Me.txtNo27.IsScaleChanging = false
    Me.txtNo27.Location = New System.Drawing.Point(291, 680)
    Me.txtNo27.MaxLength = 20
    Me.txtNo27.MaxRow = 3
    Me.txtNo27.Name = "txtNo27"
    Me.txtNo27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
    Me.txtNo27.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(161,Byte),Integer))
    Me.txtNo27.Size = New System.Drawing.Size(106, 35)
    Me.txtNo27.TabIndex = 27
    Me.txtNo27.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, false)
    '
    'txtNo39
    '
    Me.txtNo39.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!)
    Me.txtNo39.ForeColor = System.Drawing.SystemColors.WindowText
    Me.txtNo39.HighlightText = true
    Me.txtNo39.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txtNo39.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.[On]
    Me.txtNo39.IsScaleChanging = false
    Me.txtNo39.Location = New System.Drawing.Point(291, 896)
    Me.txtNo39.MaxLength = 20
    Me.txtNo39.MaxRow = 3
    Me.txtNo39.Name = "txtNo39"
    Me.txtNo39.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
    Me.txtNo39.SingleBorderColor = System.Drawing.Color.FromArgb(CType(CType(10,Byte),Integer), CType(CType(80,Byte),Integer), CType(CType(161,Byte),Integer))
    Me.txtNo39.Size = New System.Drawing.Size(106, 35)
    Me.txtNo39.TabIndex = 39
    Me.txtNo39.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("Yu Gothic UI", 9!, System.Drawing.FontStyle.Bold), false, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, false)
    '
    'frmHtsWB13x01
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 12!)
    Me.Name = "frmHtsWB13x01"
    Me.PageTypeDataSetID = "HtsWB13x01Data"
    Me.ReportClassName = "HtsWB13x01Edit"
    Me.pnlMain.ResumeLayout(false)
    CType(Me.txtKomonsakiName,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtJigyoNendoTo,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtJigyoNendoFrom,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo13,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo04,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo05,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo06,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo07,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo08,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo09,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo11,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo12,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo14,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo15,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo16,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo17,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo18,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo19,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo20,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo21,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo22,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo23,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo25,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo26,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo24,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo28,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo29,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo30,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo31,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo33,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo34,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo35,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo36,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo37,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo38,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo40,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo41,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo42,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo43,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo45,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo46,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo47,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo48,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo49,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo10,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo32,System.ComponentModel.ISupportInitialize).EndInit
    CType(Me.txtNo44,System.ComponentModel.ISupportInitialize).EndInit
    Me.ResumeLayout(false)

  End Sub

End Class
