<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHtsWB13x03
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHtsWB13x03))
        Me.txtNo01 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo13 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo02 = New Jalnorex.Pap05.Framework.UI.JalnorexMultiLineTextBox()
        Me.txtNo14 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo06 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo07 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo08 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo09 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo10 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo11 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo12 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo15 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo16 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo17 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo18 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo19 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo20 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo21 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo22 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo23 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo24 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo25 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo26 = New Jalnorex.Pap05.Framework.UI.JalnorexNumericEditor()
        Me.txtNo03 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo04 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.txtNo05 = New Jalnorex.Pap05.Framework.UI.JalnorexDateTimeEditor4()
        Me.pnlMain.SuspendLayout()
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNo26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtNo05)
        Me.pnlMain.Controls.Add(Me.txtNo04)
        Me.pnlMain.Controls.Add(Me.txtNo03)
        Me.pnlMain.Controls.Add(Me.txtNo02)
        Me.pnlMain.Controls.Add(Me.txtNo01)
        Me.pnlMain.Controls.Add(Me.txtNo12)
        Me.pnlMain.Controls.Add(Me.txtNo11)
        Me.pnlMain.Controls.Add(Me.txtNo10)
        Me.pnlMain.Controls.Add(Me.txtNo09)
        Me.pnlMain.Controls.Add(Me.txtNo08)
        Me.pnlMain.Controls.Add(Me.txtNo07)
        Me.pnlMain.Controls.Add(Me.txtNo06)
        Me.pnlMain.Controls.Add(Me.txtNo26)
        Me.pnlMain.Controls.Add(Me.txtNo25)
        Me.pnlMain.Controls.Add(Me.txtNo24)
        Me.pnlMain.Controls.Add(Me.txtNo23)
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
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo23, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo24, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo25, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo26, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo06, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo07, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo08, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo09, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo10, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo11, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo12, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo01, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo02, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtKomonsakiName, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoFrom, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtJigyoNendoTo, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo03, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo04, 0)
        Me.pnlMain.Controls.SetChildIndex(Me.txtNo05, 0)
        '
        'picReportImage
        '
        Me.picReportImage.Image = CType(resources.GetObject("picReportImage.Image"), System.Drawing.Image)
        Me.picReportImage.Size = New System.Drawing.Size(801, 1128)
        '
        'txtKomonsakiName
        '
        Me.txtKomonsakiName.Location = New System.Drawing.Point(501, 72)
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
        'txtNo01
        '
        Me.txtNo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtNo01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo01.HighlightText = True
        Me.txtNo01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo01.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtNo01.IsScaleChanging = False
        Me.txtNo01.Location = New System.Drawing.Point(268, 123)
        Me.txtNo01.MaxLength = 20
        Me.txtNo01.MaxRow = 3
        Me.txtNo01.Name = "txtNo01"
        Me.txtNo01.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo01.Size = New System.Drawing.Size(126, 46)
        Me.txtNo01.TabIndex = 1
        Me.txtNo01.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo13
        '
        Me.txtNo13.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo13.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo13.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo13.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo13.Location = New System.Drawing.Point(615, 131)
        Me.txtNo13.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo13.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo13.Name = "txtNo13"
        Me.txtNo13.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo13.Size = New System.Drawing.Size(112, 18)
        Me.txtNo13.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo13.TabIndex = 13
        Me.txtNo13.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo13.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo13.Value = Nothing
        '
        'txtNo02
        '
        Me.txtNo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.txtNo02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtNo02.HighlightText = True
        Me.txtNo02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNo02.ImeSentenceMode = GrapeCity.Win.Input.ImeSentenceMode.Hiragana
        Me.txtNo02.IsScaleChanging = False
        Me.txtNo02.Location = New System.Drawing.Point(268, 202)
        Me.txtNo02.MaxLength = 20
        Me.txtNo02.MaxRow = 3
        Me.txtNo02.Name = "txtNo02"
        Me.txtNo02.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection()
        Me.txtNo02.Size = New System.Drawing.Size(126, 46)
        Me.txtNo02.TabIndex = 2
        Me.txtNo02.TipInfo = New GrapeCity.Win.Input.TipInfo("", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, "", New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte)), False, System.Drawing.SystemColors.InfoText, System.Drawing.SystemColors.Info, GrapeCity.Win.Input.IconType.Information, 5000, False)
        '
        'txtNo14
        '
        Me.txtNo14.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo14.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo14.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo14.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo14.Location = New System.Drawing.Point(615, 200)
        Me.txtNo14.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo14.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo14.Name = "txtNo14"
        Me.txtNo14.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo14.Size = New System.Drawing.Size(112, 18)
        Me.txtNo14.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo14.TabIndex = 14
        Me.txtNo14.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo14.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo14.Value = Nothing
        '
        'txtNo06
        '
        Me.txtNo06.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo06.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo06.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo06.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo06.Location = New System.Drawing.Point(275, 536)
        Me.txtNo06.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo06.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo06.Name = "txtNo06"
        Me.txtNo06.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo06.Size = New System.Drawing.Size(112, 18)
        Me.txtNo06.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo06.TabIndex = 6
        Me.txtNo06.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo06.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo06.Value = Nothing
        '
        'txtNo07
        '
        Me.txtNo07.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo07.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo07.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo07.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo07.Location = New System.Drawing.Point(275, 615)
        Me.txtNo07.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo07.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo07.Name = "txtNo07"
        Me.txtNo07.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo07.Size = New System.Drawing.Size(112, 18)
        Me.txtNo07.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo07.TabIndex = 7
        Me.txtNo07.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo07.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo07.Value = Nothing
        '
        'txtNo08
        '
        Me.txtNo08.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo08.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo08.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo08.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo08.Location = New System.Drawing.Point(275, 695)
        Me.txtNo08.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo08.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo08.Name = "txtNo08"
        Me.txtNo08.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo08.Size = New System.Drawing.Size(112, 18)
        Me.txtNo08.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo08.TabIndex = 8
        Me.txtNo08.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo08.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo08.Value = Nothing
        '
        'txtNo09
        '
        Me.txtNo09.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo09.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo09.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo09.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo09.Location = New System.Drawing.Point(275, 775)
        Me.txtNo09.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo09.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo09.Name = "txtNo09"
        Me.txtNo09.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo09.Size = New System.Drawing.Size(112, 18)
        Me.txtNo09.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo09.TabIndex = 9
        Me.txtNo09.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo09.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo09.Value = Nothing
        '
        'txtNo10
        '
        Me.txtNo10.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo10.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo10.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo10.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo10.Location = New System.Drawing.Point(275, 855)
        Me.txtNo10.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo10.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo10.Name = "txtNo10"
        Me.txtNo10.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo10.Size = New System.Drawing.Size(112, 18)
        Me.txtNo10.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo10.TabIndex = 10
        Me.txtNo10.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo10.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo10.Value = Nothing
        '
        'txtNo11
        '
        Me.txtNo11.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo11.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo11.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo11.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo11.Location = New System.Drawing.Point(275, 935)
        Me.txtNo11.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo11.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo11.Name = "txtNo11"
        Me.txtNo11.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo11.Size = New System.Drawing.Size(112, 18)
        Me.txtNo11.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo11.TabIndex = 11
        Me.txtNo11.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo11.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo11.Value = Nothing
        '
        'txtNo12
        '
        Me.txtNo12.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo12.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo12.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo12.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo12.Location = New System.Drawing.Point(275, 1014)
        Me.txtNo12.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo12.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo12.Name = "txtNo12"
        Me.txtNo12.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo12.Size = New System.Drawing.Size(112, 18)
        Me.txtNo12.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo12.TabIndex = 12
        Me.txtNo12.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo12.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo12.Value = Nothing
        '
        'txtNo15
        '
        Me.txtNo15.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo15.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo15.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo15.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo15.Location = New System.Drawing.Point(615, 268)
        Me.txtNo15.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo15.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo15.Name = "txtNo15"
        Me.txtNo15.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo15.Size = New System.Drawing.Size(112, 18)
        Me.txtNo15.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo15.TabIndex = 15
        Me.txtNo15.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo15.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo15.Value = Nothing
        '
        'txtNo16
        '
        Me.txtNo16.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo16.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo16.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo16.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo16.Location = New System.Drawing.Point(615, 336)
        Me.txtNo16.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo16.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo16.Name = "txtNo16"
        Me.txtNo16.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo16.Size = New System.Drawing.Size(112, 18)
        Me.txtNo16.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo16.TabIndex = 16
        Me.txtNo16.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo16.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo16.Value = Nothing
        '
        'txtNo17
        '
        Me.txtNo17.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo17.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo17.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo17.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo17.Location = New System.Drawing.Point(615, 405)
        Me.txtNo17.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo17.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo17.Name = "txtNo17"
        Me.txtNo17.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo17.Size = New System.Drawing.Size(112, 18)
        Me.txtNo17.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo17.TabIndex = 17
        Me.txtNo17.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo17.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo17.Value = Nothing
        '
        'txtNo18
        '
        Me.txtNo18.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo18.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo18.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo18.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo18.Location = New System.Drawing.Point(615, 473)
        Me.txtNo18.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo18.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo18.Name = "txtNo18"
        Me.txtNo18.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo18.Size = New System.Drawing.Size(112, 18)
        Me.txtNo18.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo18.TabIndex = 18
        Me.txtNo18.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo18.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo18.Value = Nothing
        '
        'txtNo19
        '
        Me.txtNo19.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo19.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo19.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo19.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo19.Location = New System.Drawing.Point(615, 541)
        Me.txtNo19.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo19.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo19.Name = "txtNo19"
        Me.txtNo19.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo19.Size = New System.Drawing.Size(112, 18)
        Me.txtNo19.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo19.TabIndex = 19
        Me.txtNo19.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo19.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo19.Value = Nothing
        '
        'txtNo20
        '
        Me.txtNo20.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo20.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo20.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo20.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo20.Location = New System.Drawing.Point(615, 610)
        Me.txtNo20.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo20.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo20.Name = "txtNo20"
        Me.txtNo20.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo20.Size = New System.Drawing.Size(112, 18)
        Me.txtNo20.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo20.TabIndex = 20
        Me.txtNo20.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo20.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo20.Value = Nothing
        '
        'txtNo21
        '
        Me.txtNo21.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo21.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo21.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo21.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo21.Location = New System.Drawing.Point(615, 678)
        Me.txtNo21.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo21.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo21.Name = "txtNo21"
        Me.txtNo21.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo21.Size = New System.Drawing.Size(112, 18)
        Me.txtNo21.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo21.TabIndex = 21
        Me.txtNo21.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo21.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo21.Value = Nothing
        '
        'txtNo22
        '
        Me.txtNo22.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo22.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo22.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo22.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo22.Location = New System.Drawing.Point(615, 746)
        Me.txtNo22.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo22.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo22.Name = "txtNo22"
        Me.txtNo22.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo22.Size = New System.Drawing.Size(112, 18)
        Me.txtNo22.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo22.TabIndex = 22
        Me.txtNo22.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo22.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo22.Value = Nothing
        '
        'txtNo23
        '
        Me.txtNo23.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo23.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo23.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo23.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo23.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo23.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo23.Location = New System.Drawing.Point(615, 814)
        Me.txtNo23.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo23.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo23.Name = "txtNo23"
        Me.txtNo23.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo23.Size = New System.Drawing.Size(112, 18)
        Me.txtNo23.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo23.TabIndex = 23
        Me.txtNo23.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo23.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo23.Value = Nothing
        '
        'txtNo24
        '
        Me.txtNo24.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo24.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo24.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo24.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo24.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo24.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo24.Location = New System.Drawing.Point(615, 883)
        Me.txtNo24.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo24.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo24.Name = "txtNo24"
        Me.txtNo24.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo24.Size = New System.Drawing.Size(112, 18)
        Me.txtNo24.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo24.TabIndex = 24
        Me.txtNo24.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo24.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo24.Value = Nothing
        '
        'txtNo25
        '
        Me.txtNo25.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo25.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo25.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo25.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo25.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo25.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo25.Location = New System.Drawing.Point(615, 951)
        Me.txtNo25.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo25.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo25.Name = "txtNo25"
        Me.txtNo25.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo25.Size = New System.Drawing.Size(112, 18)
        Me.txtNo25.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo25.TabIndex = 25
        Me.txtNo25.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo25.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo25.Value = Nothing
        '
        'txtNo26
        '
        Me.txtNo26.CalculateValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNo26.ClearAction = GrapeCity.Win.Input.ClearAction.Blank
        Me.txtNo26.DisplayFormat = New GrapeCity.Win.Input.NumberDisplayFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.DropDown = New GrapeCity.Win.Input.DropDown(GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.25!)
        Me.txtNo26.Format = New GrapeCity.Win.Input.NumberFormat("##,###,###,##0", "", "", "-", "", "0", "")
        Me.txtNo26.Location = New System.Drawing.Point(615, 1019)
        Me.txtNo26.MaxValue = New Decimal(New Integer() {1215752191, 23, 0, 0})
        Me.txtNo26.MinValue = New Decimal(New Integer() {1215752191, 23, 0, -2147483648})
        Me.txtNo26.Name = "txtNo26"
        Me.txtNo26.Shortcuts = New GrapeCity.Win.Input.ShortcutCollection(New String() {"Ctrl+Add", "Ctrl+Subtract", "Ctrl+Multiply", "Ctrl+Divide", "Enter", "Shift+Enter"}, New GrapeCity.Win.Input.KeyActions() {GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.Calculate, GrapeCity.Win.Input.KeyActions.NextControl, GrapeCity.Win.Input.KeyActions.PreviousControl})
        Me.txtNo26.Size = New System.Drawing.Size(112, 18)
        Me.txtNo26.Spin = New GrapeCity.Win.Input.Spin(0, 1, True, True, GrapeCity.Win.Input.ButtonPosition.Right, False, GrapeCity.Win.Input.Visibility.NotShown, System.Windows.Forms.FlatStyle.System)
        Me.txtNo26.TabIndex = 26
        Me.txtNo26.TextHAlign = GrapeCity.Win.Input.AlignHorizontal.Right
        Me.txtNo26.TextVAlign = GrapeCity.Win.Input.AlignVertical.Bottom
        Me.txtNo26.Value = Nothing
        '
        'txtNo03
        '
        Me.txtNo03.BackColor = System.Drawing.Color.White
        Me.txtNo03.ButtonWidth = 10
        Me.txtNo03.Day = 0
        Me.txtNo03.DefaultValue = New Date(CType(0, Long))
        Me.txtNo03.Era = ""
        Me.txtNo03.EraNumber = 0
        Me.txtNo03.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo03.Location = New System.Drawing.Point(281, 294)
        Me.txtNo03.Month = 0
        Me.txtNo03.Name = "txtNo03"
        Me.txtNo03.Size = New System.Drawing.Size(100, 23)
        Me.txtNo03.TabIndex = 3
        Me.txtNo03.Value = New Date(CType(0, Long))
        Me.txtNo03.Year = 0
        '
        'txtNo04
        '
        Me.txtNo04.BackColor = System.Drawing.Color.White
        Me.txtNo04.ButtonWidth = 10
        Me.txtNo04.Day = 0
        Me.txtNo04.DefaultValue = New Date(CType(0, Long))
        Me.txtNo04.Era = ""
        Me.txtNo04.EraNumber = 0
        Me.txtNo04.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo04.Location = New System.Drawing.Point(281, 373)
        Me.txtNo04.Month = 0
        Me.txtNo04.Name = "txtNo04"
        Me.txtNo04.Size = New System.Drawing.Size(100, 23)
        Me.txtNo04.TabIndex = 4
        Me.txtNo04.Value = New Date(CType(0, Long))
        Me.txtNo04.Year = 0
        '
        'txtNo05
        '
        Me.txtNo05.BackColor = System.Drawing.Color.White
        Me.txtNo05.ButtonWidth = 10
        Me.txtNo05.Day = 0
        Me.txtNo05.DefaultValue = New Date(CType(0, Long))
        Me.txtNo05.Era = ""
        Me.txtNo05.EraNumber = 0
        Me.txtNo05.EraRangeDate = New Date(CType(0, Long))
        Me.txtNo05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo05.Location = New System.Drawing.Point(281, 452)
        Me.txtNo05.Month = 0
        Me.txtNo05.Name = "txtNo05"
        Me.txtNo05.Size = New System.Drawing.Size(100, 23)
        Me.txtNo05.TabIndex = 5
        Me.txtNo05.Value = New Date(CType(0, Long))
        Me.txtNo05.Year = 0
        '
        'frmHtsWB13x03
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Name = "frmHtsWB13x03"
        Me.PageTypeDataSetID = "HtsWB13x03Data"
        Me.ReportClassName = "HtsWB13x03Edit"
        Me.pnlMain.ResumeLayout(False)
        CType(Me.txtKomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJigyoNendoFrom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo06, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo07, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo08, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo09, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNo26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtNo01 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo13 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo02 As Framework.UI.JalnorexMultiLineTextBox
    Friend WithEvents txtNo06 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo14 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo07 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo08 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo09 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo10 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo11 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo12 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo16 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo15 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo17 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo18 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo19 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo20 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo21 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo22 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo25 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo24 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo23 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo26 As Framework.UI.JalnorexNumericEditor
    Friend WithEvents txtNo03 As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo04 As Framework.UI.JalnorexDateTimeEditor4
    Friend WithEvents txtNo05 As Framework.UI.JalnorexDateTimeEditor4
End Class
