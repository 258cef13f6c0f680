<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB13x02
    Inherits Jalnorex.Pap05.Hts.UI2025.frmHtsTreePageBase3

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB13x02))
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo27 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo28 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo26 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo01_From = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo01_To = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo29 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo30 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo31 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo32 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo33 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo34 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo35 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo03, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNo35)
        Me.pnlMain.Controls.Add(Me.txtNo34)
        Me.pnlMain.Controls.Add(Me.txtNo33)
        Me.pnlMain.Controls.Add(Me.txtNo32)
        Me.pnlMain.Controls.Add(Me.txtNo31)
        Me.pnlMain.Controls.Add(Me.txtNo30)
        Me.pnlMain.Controls.Add(Me.txtNo29)
        Me.pnlMain.Controls.Add(Me.txtNo24)
        Me.pnlMain.Controls.Add(Me.txtNo17)
        Me.pnlMain.Controls.Add(Me.txtNo01_To)
        Me.pnlMain.Controls.Add(Me.txtNo01_From)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtNo12)
        Me.pnlMain.Controls.Add(Me.txtNo11)
        Me.pnlMain.Controls.Add(Me.txtNo10)
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04)
        Me.pnlMain.Controls.Add(Me.txtNo26)
        Me.pnlMain.Controls.Add(Me.txtNo25)
        Me.pnlMain.Controls.Add(Me.txtNo28)
        Me.pnlMain.Controls.Add(Me.txtNo23)
        Me.pnlMain.Controls.Add(Me.txtNo22)
        Me.pnlMain.Controls.Add(Me.txtNo21)
        Me.pnlMain.Controls.Add(Me.txtNo20)
        Me.pnlMain.Controls.Add(Me.txtNo19)
        Me.pnlMain.Controls.Add(Me.txtNo18)
        Me.pnlMain.Controls.Add(Me.txtNo27)
        Me.pnlMain.Controls.Add(Me.txtNo16)
        Me.pnlMain.Controls.Add(Me.txtNo15)
        Me.pnlMain.Controls.Add(Me.txtNo14)
        Me.pnlMain.Controls.Add(Me.txtNo13)
        Me.pnlMain.Controls.Add(Me.txtNo03)
        Me.pnlMain.Controls.SetChildIndex(Me.picReportImage, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo13, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo14, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo15, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo16, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo27, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo18, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo19, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo20, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo21, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo22, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo28, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo26, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_From, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01_To, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo17, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo29, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo30, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo31, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo32, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo33, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo34, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo35, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), System.Drawing.Image)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1128)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(501, 73)
        Me.txtKomonsakiName.Size = New System.Drawing.Size(230, 18)
        '
        'txtJigyoNendoTo
        '
        Me.txtJigyoNendoTo.Location = New System.Drawing.Point(378, 83)
        '
        'txtJigyoNendoFrom
        '
        Me.txtJigyoNendoFrom.Location = New System.Drawing.Point(378, 61)
        '
        'txtNo02
        '
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo02.HighlightText = True
        Me.txtNo02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo02.ImeSentenceMode = CType(1, GrapeCity.Win.Input.ImeSentenceMode)
        Me.txtNo02.IsScaleChanging = False
        Me.txtNo02.Location = New System.Drawing.Point(285, 153)
        Me.txtNo02.MaxLength = 16
        Me.txtNo02.MaxRow = 4
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo02.Size = New System.Drawing.Size(106, 54)
        Me.txtNo02.TabIndex = 3
        Me.txtNo02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, CType(1, GrapeCity.Win.Input.IconType), 5000, False)
        '
        'txtNo03
        '
        Me.txtNo03.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo03.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo03.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo03.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo03.Location = New System.Drawing.Point(281, 223)
        Me.txtNo03.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo03.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo03.Name = "txtNo03"
        Me.txtNo03.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo03.Size = New System.Drawing.Size(112, 18)
        Me.txtNo03.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo03.TabIndex = 4
        Me.txtNo03.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo03.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo03.Value = Nothing
        '
        'txtNo04
        '
        Me.txtNo04.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo04.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo04.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo04.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo04.Location = New System.Drawing.Point(281, 269)
        Me.txtNo04.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo04.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo04.Name = "txtNo04"
        Me.txtNo04.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo04.Size = New System.Drawing.Size(112, 18)
        Me.txtNo04.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo04.TabIndex = 5
        Me.txtNo04.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo04.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo04.Value = Nothing
        '
        'txtNo05
        '
        Me.txtNo05.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo05.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo05.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo05.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo05.Location = New System.Drawing.Point(281, 319)
        Me.txtNo05.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo05.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo05.Size = New System.Drawing.Size(112, 18)
        Me.txtNo05.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo05.TabIndex = 6
        Me.txtNo05.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo05.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo05.Value = Nothing
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(281, 367)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo06.Size = New System.Drawing.Size(112, 18)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 7
        Me.txtNo06.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo06.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(281, 416)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo07.Size = New System.Drawing.Size(112, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 8
        Me.txtNo07.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo07.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(281, 466)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo08.Size = New System.Drawing.Size(112, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 9
        Me.txtNo08.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo08.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(281, 517)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo09.Size = New System.Drawing.Size(112, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 10
        Me.txtNo09.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo09.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(281, 568)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo10.Size = New System.Drawing.Size(112, 18)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 11
        Me.txtNo10.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo10.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(281, 616)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo11.Size = New System.Drawing.Size(112, 18)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 12
        Me.txtNo11.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo11.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo11.Value = Nothing
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(281, 667)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo12.Size = New System.Drawing.Size(112, 18)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 13
        Me.txtNo12.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo12.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo12.Value = Nothing
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(281, 722)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo13.Size = New System.Drawing.Size(112, 18)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 14
        Me.txtNo13.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo13.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo13.Value = Nothing
        '
        'txtNo14
        '
        Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo14.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.Location = New System.Drawing.Point(281, 782)
        Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo14.Name = "txtNo14"
        Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo14.Size = New System.Drawing.Size(112, 18)
        Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.TabIndex = 15
        Me.txtNo14.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo14.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo14.Value = Nothing
        '
        'txtNo15
        '
        Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.Location = New System.Drawing.Point(281, 843)
        Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15.Name = "txtNo15"
        Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo15.Size = New System.Drawing.Size(112, 18)
        Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.TabIndex = 16
        Me.txtNo15.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo15.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo15.Value = Nothing
        '
        'txtNo16
        '
        Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo16.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.Location = New System.Drawing.Point(281, 903)
        Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo16.Name = "txtNo16"
        Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo16.Size = New System.Drawing.Size(112, 18)
        Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.TabIndex = 17
        Me.txtNo16.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo16.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo16.Value = Nothing
        '
        'txtNo27
        '
        Me.txtNo27.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo27.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo27.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo27.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo27.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo27.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo27.Location = New System.Drawing.Point(608, 577)
        Me.txtNo27.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo27.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo27.Name = "txtNo27"
        Me.txtNo27.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo27.Size = New System.Drawing.Size(112, 18)
        Me.txtNo27.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo27.TabIndex = 28
        Me.txtNo27.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo27.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo27.Value = Nothing
        '
        'txtNo18
        '
        Me.txtNo18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.Location = New System.Drawing.Point(281, 1026)
        Me.txtNo18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18.Name = "txtNo18"
        Me.txtNo18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo18.Size = New System.Drawing.Size(112, 18)
        Me.txtNo18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.TabIndex = 19
        Me.txtNo18.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo18.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo18.Value = Nothing
        '
        'txtNo19
        '
        Me.txtNo19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.Location = New System.Drawing.Point(608, 126)
        Me.txtNo19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19.Name = "txtNo19"
        Me.txtNo19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo19.Size = New System.Drawing.Size(112, 18)
        Me.txtNo19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.TabIndex = 20
        Me.txtNo19.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo19.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo19.Value = Nothing
        '
        'txtNo20
        '
        Me.txtNo20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo20.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.Location = New System.Drawing.Point(608, 181)
        Me.txtNo20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo20.Name = "txtNo20"
        Me.txtNo20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo20.Size = New System.Drawing.Size(112, 18)
        Me.txtNo20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.TabIndex = 21
        Me.txtNo20.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo20.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo20.Value = Nothing
        '
        'txtNo21
        '
        Me.txtNo21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo21.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.Location = New System.Drawing.Point(608, 238)
        Me.txtNo21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo21.Name = "txtNo21"
        Me.txtNo21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo21.Size = New System.Drawing.Size(112, 18)
        Me.txtNo21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.TabIndex = 22
        Me.txtNo21.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo21.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo21.Value = Nothing
        '
        'txtNo22
        '
        Me.txtNo22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo22.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.Location = New System.Drawing.Point(608, 294)
        Me.txtNo22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo22.Name = "txtNo22"
        Me.txtNo22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo22.Size = New System.Drawing.Size(112, 18)
        Me.txtNo22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.TabIndex = 23
        Me.txtNo22.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo22.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo22.Value = Nothing
        '
        'txtNo23
        '
        Me.txtNo23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo23.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo23.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo23.Location = New System.Drawing.Point(608, 350)
        Me.txtNo23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo23.Name = "txtNo23"
        Me.txtNo23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo23.Size = New System.Drawing.Size(112, 18)
        Me.txtNo23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo23.TabIndex = 24
        Me.txtNo23.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo23.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo23.Value = Nothing
        '
        'txtNo28
        '
        Me.txtNo28.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo28.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo28.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo28.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo28.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo28.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo28.Location = New System.Drawing.Point(608, 632)
        Me.txtNo28.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo28.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo28.Name = "txtNo28"
        Me.txtNo28.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo28.Size = New System.Drawing.Size(112, 18)
        Me.txtNo28.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo28.TabIndex = 29
        Me.txtNo28.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo28.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo28.Value = Nothing
        '
        'txtNo25
        '
        Me.txtNo25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo25.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo25.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo25.Location = New System.Drawing.Point(608, 463)
        Me.txtNo25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo25.Name = "txtNo25"
        Me.txtNo25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo25.Size = New System.Drawing.Size(112, 18)
        Me.txtNo25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo25.TabIndex = 26
        Me.txtNo25.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo25.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo25.Value = Nothing
        '
        'txtNo26
        '
        Me.txtNo26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo26.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.Location = New System.Drawing.Point(608, 519)
        Me.txtNo26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo26.Name = "txtNo26"
        Me.txtNo26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo26.Size = New System.Drawing.Size(112, 18)
        Me.txtNo26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.TabIndex = 27
        Me.txtNo26.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo26.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo26.Value = Nothing
        '
        'txtNo01_From
        '
        Me.txtNo01_From.BackColor = System.Drawing.Color.White
        Me.txtNo01_From.ButtonWidth = 10
        Me.txtNo01_From.Day = 0
        Me.txtNo01_From.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_From.Era = ""
        Me.txtNo01_From.EraNumber = 0
        Me.txtNo01_From.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_From.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_From.Location = New System.Drawing.Point(287, 107)
        Me.txtNo01_From.Month = 0
        Me.txtNo01_From.Name = "txtNo01_From"
        Me.txtNo01_From.Size = New System.Drawing.Size(100, 20)
        Me.txtNo01_From.TabIndex = 1
        Me.txtNo01_From.Value = New Date(CType(0, Long))
        Me.txtNo01_From.Year = 0
        '
        'txtNo01_To
        '
        Me.txtNo01_To.BackColor = System.Drawing.Color.White
        Me.txtNo01_To.ButtonWidth = 10
        Me.txtNo01_To.Day = 0
        Me.txtNo01_To.DefaultValue = New Date(CType(0, Long))
        Me.txtNo01_To.Era = ""
        Me.txtNo01_To.EraNumber = 0
        Me.txtNo01_To.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo01_To.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo01_To.Location = New System.Drawing.Point(287, 130)
        Me.txtNo01_To.Month = 0
        Me.txtNo01_To.Name = "txtNo01_To"
        Me.txtNo01_To.Size = New System.Drawing.Size(100, 20)
        Me.txtNo01_To.TabIndex = 2
        Me.txtNo01_To.Value = New Date(CType(0, Long))
        Me.txtNo01_To.Year = 0
        '
        'txtNo17
        '
        Me.txtNo17.BackColor = System.Drawing.Color.White
        Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo17.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNo17.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtNo17.Location = New System.Drawing.Point(304, 965)
        Me.txtNo17.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtNo17.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtNo17.Name = "txtNo17"
        Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo17.Size = New System.Drawing.Size(65, 18)
        Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.TabIndex = 18
        Me.txtNo17.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo17.Value = Nothing
        '
        'txtNo24
        '
        Me.txtNo24.BackColor = System.Drawing.Color.White
        Me.txtNo24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo24.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtNo24.DisabledBackColor = System.Drawing.Color.FromArgb(CType(CType(237, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.txtNo24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##0.000", "", "", "-", "", "", "")
        Me.txtNo24.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo24.Format = New GrapeCity.Win.Input.NumberFormat("##0.000", "", "", "-", "", "", "")
        Me.txtNo24.Location = New System.Drawing.Point(631, 407)
        Me.txtNo24.MaxValue = New Decimal(New Integer() {999999, 0, 0, 196608})
        Me.txtNo24.MinValue = New Decimal(New Integer() {999999, 0, 0, -2147287040})
        Me.txtNo24.Name = "txtNo24"
        Me.txtNo24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo24.Size = New System.Drawing.Size(65, 18)
        Me.txtNo24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo24.TabIndex = 25
        Me.txtNo24.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo24.Value = Nothing
        '
        'txtNo29
        '
        Me.txtNo29.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo29.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo29.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo29.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo29.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo29.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo29.Location = New System.Drawing.Point(608, 688)
        Me.txtNo29.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo29.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo29.Name = "txtNo29"
        Me.txtNo29.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo29.Size = New System.Drawing.Size(112, 18)
        Me.txtNo29.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo29.TabIndex = 30
        Me.txtNo29.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo29.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo29.Value = Nothing
        '
        'txtNo30
        '
        Me.txtNo30.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo30.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo30.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo30.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo30.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo30.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo30.Location = New System.Drawing.Point(608, 745)
        Me.txtNo30.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo30.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo30.Name = "txtNo30"
        Me.txtNo30.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo30.Size = New System.Drawing.Size(112, 18)
        Me.txtNo30.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo30.TabIndex = 31
        Me.txtNo30.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo30.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo30.Value = Nothing
        '
        'txtNo31
        '
        Me.txtNo31.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo31.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo31.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo31.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo31.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo31.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo31.Location = New System.Drawing.Point(608, 802)
        Me.txtNo31.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo31.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo31.Name = "txtNo31"
        Me.txtNo31.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo31.Size = New System.Drawing.Size(112, 18)
        Me.txtNo31.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo31.TabIndex = 32
        Me.txtNo31.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo31.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo31.Value = Nothing
        '
        'txtNo32
        '
        Me.txtNo32.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo32.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo32.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo32.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo32.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo32.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo32.Location = New System.Drawing.Point(608, 857)
        Me.txtNo32.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo32.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo32.Name = "txtNo32"
        Me.txtNo32.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo32.Size = New System.Drawing.Size(112, 18)
        Me.txtNo32.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo32.TabIndex = 33
        Me.txtNo32.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo32.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo32.Value = Nothing
        '
        'txtNo33
        '
        Me.txtNo33.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo33.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo33.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo33.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo33.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo33.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo33.Location = New System.Drawing.Point(608, 913)
        Me.txtNo33.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo33.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo33.Name = "txtNo33"
        Me.txtNo33.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo33.Size = New System.Drawing.Size(112, 18)
        Me.txtNo33.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo33.TabIndex = 34
        Me.txtNo33.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo33.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo33.Value = Nothing
        '
        'txtNo34
        '
        Me.txtNo34.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo34.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo34.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo34.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo34.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo34.Location = New System.Drawing.Point(608, 971)
        Me.txtNo34.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo34.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo34.Name = "txtNo34"
        Me.txtNo34.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo34.Size = New System.Drawing.Size(112, 18)
        Me.txtNo34.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo34.TabIndex = 35
        Me.txtNo34.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo34.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo34.Value = Nothing
        '
        'txtNo35
        '
        Me.txtNo35.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo35.ClearAction = CType(1, GrapeCity.Win.Input.ClearAction)
        Me.txtNo35.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo35.DropDown = New GrapeCity.Win.Input.DropDown(CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo35.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo35.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo35.Location = New System.Drawing.Point(608, 1027)
        Me.txtNo35.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo35.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo35.Name = "txtNo35"
        Me.txtNo35.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1024, GrapeCity.Win.Input.KeyActions), CType(1, GrapeCity.Win.Input.KeyActions), CType(2, GrapeCity.Win.Input.KeyActions)})
        Me.txtNo35.Size = New System.Drawing.Size(112, 18)
        Me.txtNo35.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, CType(0, GrapeCity.Win.Input.ButtonPosition), False, CType(0, GrapeCity.Win.Input.Visibility), System.Windows.Forms.FlatStyle.System)
        Me.txtNo35.TabIndex = 36
        Me.txtNo35.TextHAlign = CType(1, GrapeCity.Win.Input.AlignHorizontal)
        Me.txtNo35.TextVAlign = CType(2, GrapeCity.Win.Input.AlignVertical)
        Me.txtNo35.Value = Nothing
        '
        'frmHtsWB13x02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB13x02"
        Me.PageTypeDataSetID = "HtsWB13x02Data"
        Me.ReportClassName = "HtsWB13x02Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo03, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo04, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo05, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents txtNo02 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo03 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo04 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo05 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo27 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo18 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo26 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo28 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo01_To As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo01_From As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo35 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo34 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo33 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo32 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo31 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo30 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo29 As Framework.UI.JalnorexNumericEditor

End Class
